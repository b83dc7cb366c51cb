' Partial class handlers of frmPharma360 that load and save payment versions, payment ranges,
' parameters and collaborators, and that run the budget distribution. Every handler first checks
' the "OperadorGeneralSistemaFunc" permission and shows a no-permission alert otherwise. Refresh
' handlers call the table adapters' Fill methods. Save handlers ask Yes/No, then either write the
' dataset back with Update or discard its pending changes with RejectChanges. A wait form is
' opened around the work and closed on every exit path. The handlers share the form's typed
' datasets, binding sources and table adapters, and the globals vg_usuario, vg_plan_version and
' vg_plan_anio_generado.
Imports Seguridad.RetrieveSecurity
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking.Helpers
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports DevExpress.XtraScheduler.Drawing
Imports DevExpress.XtraEditors.Calendar
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Services
Imports DevExpress.XtraScheduler.iCalendar.Components
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraRichEdit
Imports DevExpress.PivotGrid.OLAP.Mdx
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraCharts
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraCharts.Native
Imports DevExpress.Office.Drawing
Imports DevExpress.Spreadsheet

Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Save handler for payment versions; the parameter, range and collaborator saves below follow
    ''' the same steps with their own binding source, adapter and dataset.
    ''' </summary>
    Private Sub btngrabarVersionPagos_Click(sender As Object, e As EventArgs) Handles btnGrabarVersionPagosIncentivos.Click

        Try
            ' A user without the permission gets only the alert; no dataset is touched.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                ' With MsgBoxStyle.YesNo the answer is always Yes or No and exactly one
                ' branch below runs. The question comes before Validate and EndEdit, so the
                ' current edit is committed to the DataSet whatever the answer; a No then throws
                ' it away with RejectChanges.
                Dim result As Integer = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                Me.Validate()
                Module_rutinasGlobalesPharma360.abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()
                ' EndEdit pushes the row being edited in the grid into DS_t_version_pagos_ADMIN,
                ' so the Update or RejectChanges below sees it.
                Me.TVERSIONPAGOSBindingSource.EndEdit()
                If (result = MsgBoxResult.Yes) Then
                    ' Update sends every added, modified and deleted row of the table adapter's
                    ' table in this dataset to the database in one call; if it throws, the catch
                    ' blocks run and the dataset keeps its pending changes.
                    Me.T_VERSION_PAGOSTableAdapter.Update(Me.DS_t_version_pagos_ADMIN)
                    ' GetCurrentMethod().Name gives the running handler's name, here
                    ' "btngrabarVersionPagos_Click", so the log line names the button that saved.
                    Module_CapaAccesoDatos.registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " + System.Reflection.MethodBase.GetCurrentMethod().Name)
                    Module_AlertasMensajesSistema.despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
                ElseIf (result = MsgBoxResult.No) Then
                    ' RejectChanges acts on the whole dataset, so every change made since the last
                    ' load or save is undone, not only the last edit.
                    Me.DS_t_version_pagos_ADMIN.RejectChanges()
                End If
                ' The wait form is closed here, again in a catch and again in Finally, so
                ' cerrarP360WaitForm runs two or three times per click; a change to it has to keep
                ' a repeated call harmless.
                Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch exsql As SqlClient.SqlException
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            ' After a database error, as after any other, the pending edits stay in the grid
            ' and the save can be retried.
            Module_rutinasGlobalesPharma360.gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, exsql.Number, exsql.Message, exsql.Procedure)
        Catch ex As Exception
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            ' Any other error, such as a failed Validate, is shown as a generic error built from
            ' LeeExcepcion.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, Module_rutinasGlobalesPharma360.LeeExcepcion(ex), String.Empty, "Error")
        Finally
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Reloads the payment ranges without asking; there is no SqlException branch, so a database
    ''' error reaches the general catch and shows the generic error alert.
    ''' </summary>
    Private Sub btnRefrescaRangosPagos_Click(sender As Object, e As EventArgs) Handles btnRefrescaRangosPagos.Click

        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                Module_rutinasGlobalesPharma360.abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()
                ' Fill reloads T_RANGOS_PAGOS from the database; unsaved grid edits to this table
                ' are not sent anywhere first.
                T_RANGOS_PAGOSTableAdapter.Fill(Me.DS_t_rangos_pagos_ADMIN.T_RANGOS_PAGOS)
                Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, Module_rutinasGlobalesPharma360.LeeExcepcion(ex), String.Empty, "Error")
        Finally
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Save handler for payment ranges, built the same way as the payment-version save but bound to
    ''' TRANGOSPAGOSBindingSource and DS_t_rangos_pagos_ADMIN.
    ''' </summary>
    Private Sub ToolStripbtnGrabaRangosPagos_Click(sender As Object, e As EventArgs) Handles ToolStripbtnGrabaRangosPagos.Click
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                Dim result As Integer = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                Me.Validate()
                Module_rutinasGlobalesPharma360.abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()
                Me.TRANGOSPAGOSBindingSource.EndEdit()
                If (result = MsgBoxResult.Yes) Then
                    Me.T_RANGOS_PAGOSTableAdapter.Update(Me.DS_t_rangos_pagos_ADMIN)
                    Module_CapaAccesoDatos.registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " + System.Reflection.MethodBase.GetCurrentMethod().Name)
                    Module_AlertasMensajesSistema.despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
                ElseIf (result = MsgBoxResult.No) Then
                    ' A No undoes every pending change in DS_t_rangos_pagos_ADMIN.
                    Me.DS_t_rangos_pagos_ADMIN.RejectChanges()
                End If
                Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch exsql As SqlClient.SqlException
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            Module_rutinasGlobalesPharma360.gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, exsql.Number, exsql.Message, exsql.Procedure)
        Catch ex As Exception
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, Module_rutinasGlobalesPharma360.LeeExcepcion(ex), String.Empty, "Error")
        Finally
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Generates the budget distribution for the plan version and year held in vg_plan_version and
    ''' vg_plan_anio_generado, from the base years checked in the selector, and then reloads the
    ''' item data.
    ''' </summary>
    Private Sub btnCopiar_Click(sender As Object, e As EventArgs) Handles btnCopiar.Click

        Try
            ' The log entry is written before the permission check and the question, so it also
            ' appears for users who are refused or who answer No.
            Module_CapaAccesoDatos.registraLogConeccionyAccion(vg_usuario, "Proceso generación info base de presupuesto")
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                ' On No nothing happens, and the checks below never run.
                Dim result As Integer = MsgBox("Esta acción generará el DISTRIBUTIVO del presupuesto de " + vg_plan_version + " para año " & vg_plan_anio_generado & ", desde los años base seleccionados. Este proceso puede tardar un tiempo considerable, desea proceder?", MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)

                If (result = MsgBoxResult.Yes) Then

                    Dim rowAfect As Integer = 0

                    ' All three selectors must have text: base years, destination years and plan
                    ' version. Or evaluates all three, which is harmless here because the checks
                    ' have no side effects. An empty one stops the handler before the wait form
                    ' opens.
                    If (String.IsNullOrEmpty(Me.ChkcmbBoxEdit_AnioBaseSP_DistribuirPresupuesto.Text) Or
                        String.IsNullOrEmpty(Me.ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto.Text) Or
                        String.IsNullOrEmpty(Me.cmb_versionPLANBaseSP_DistribuirPresupuesto.Text)) Then

                        ' Exit Sub still passes through Finally, so cerrarP360WaitForm is called
                        ' even though no wait form was opened on this path.
                        MsgBox(My.Resources.mensaje_seleccionarDatosEjecucionProceso, MsgBoxStyle.Critical, "Seleccione los datos 'Histórico base para generar presupuesto' y 'Generar plan para año' para proseguir")
                        Exit Sub
                    Else
                        Module_rutinasGlobalesPharma360.abrirP360WaitForm("Generando información distribución del Plan en función del histórico base seleccionado  ...")
                        Me.Focus()
                        ' The checkbox is turned into the integer flag the data layer takes: 1
                        ' when checked, 0 otherwise. The ElseIf is always true when reached.
                        Dim int_Remplazo_items_copiaespejo As Integer = 0
                        If chk_RemplazarItemsEspejo.Checked Then
                            int_Remplazo_items_copiaespejo = 1
                        ElseIf chk_RemplazarItemsEspejo.Checked = False Then
                            int_Remplazo_items_copiaespejo = 0
                        End If

                        ' The random token and the field name "anio" are passed, with the
                        ' base-year selector, to fill the filter table. That table is the one
                        ' handed to the distribution call below, so the base years travel in it
                        ' and not as separate arguments.
                        Dim filtro_reg As Integer = randomToken()
                        Dim dt_FitrosReportes As DataTable = Module_FiltrosReportes.crearTablaFiltroReportes()
                        Call Module_FiltrosReportes.registraCampoenTablaFiltroReportesDesdeComboListBOX(filtro_reg, "anio", dt_FitrosReportes, Me.ChkcmbBoxEdit_AnioBaseSP_DistribuirPresupuesto)

                        ' The years given to the distribution come from vg_plan_anio_generado; the
                        ' destination-year selector is only checked for content above and is not
                        ' passed on.
                        Module_CapaAccesoDatos.DB_SP_DistribuirPresupuesto(vg_plan_version, vg_plan_anio_generado, int_Remplazo_items_copiaespejo, dt_FitrosReportes)
                        ' Items are reloaded after the distribution so the grid shows the rows it
                        ' produced.
                        Me.T_ITEMSTableAdapter1.Fill(Me.DS_ItemsSinHistoriaDistribucion.T_ITEMS)
                        'Actualiza item espejo con información del presupuesto generado para el plan ppto seleccionado
                        If chk_RemplazarItemsEspejo.Checked Then
                            ' The mirror copy is reloaded only when the replace option was
                            ' checked, filtered by the generated year and plan version.
                            Me.T_COPIAESPEJO_ITEMSTableAdapter.Fill(Me.DS_CopiaEspejo_Items.T_COPIAESPEJO_ITEMS, vg_plan_anio_generado, vg_plan_version)
                            ' visualizayActualizaInformacionEspejoItems catches and shows its own
                            ' errors without rethrowing, so the success alert below still appears
                            ' even if that refresh failed.
                            Call visualizayActualizaInformacionEspejoItems()
                        End If
                        Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
                        ' This alert runs only when the distribution call returned without an
                        ' exception.
                        Module_rutinasGlobalesPharma360.despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, My.Resources.mensaje_procesamientoCorrectoInformacion, String.Empty, "Informacion")
                    End If

                End If
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch be As BusinessP360Exception
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, be.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, Module_rutinasGlobalesPharma360.LeeExcepcion(ex), String.Empty, "Error")
        Finally
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
        End Try
    End Sub
    ''' <summary>
    ''' Save handler for the parameters table, using TPARAMETROSBindingSource,
    ''' T_PARAMETROSTableAdapter and DS_t_parametros_ADMIN in the same sequence as the other saves.
    ''' </summary>
    Private Sub ToolStripbtngrabarParametrosyBases_Click(sender As Object, e As EventArgs)
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                Dim result As Integer = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                Me.Validate()
                Module_rutinasGlobalesPharma360.abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()
                Me.TPARAMETROSBindingSource.EndEdit()
                If (result = MsgBoxResult.Yes) Then
                    ' Only rows with pending changes in DS_t_parametros_ADMIN are written.
                    Me.T_PARAMETROSTableAdapter.Update(Me.DS_t_parametros_ADMIN)
                    Module_CapaAccesoDatos.registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " + System.Reflection.MethodBase.GetCurrentMethod().Name)
                    Module_AlertasMensajesSistema.despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
                ElseIf (result = MsgBoxResult.No) Then
                    ' A No discards every pending change in DS_t_parametros_ADMIN, including edits
                    ' made before this click.
                    Me.DS_t_parametros_ADMIN.RejectChanges()
                End If
                Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch exsql As SqlClient.SqlException
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            Module_rutinasGlobalesPharma360.gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, exsql.Number, exsql.Message, exsql.Procedure)
        Catch ex As Exception
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, Module_rutinasGlobalesPharma360.LeeExcepcion(ex), String.Empty, "Error")
        Finally
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the parameters without asking, using the same steps as the range refresh, with only
    ''' a general catch.
    ''' </summary>
    Private Sub btnrefrescarParametrosyBases_Click(sender As Object, e As EventArgs) Handles btnrefrescarParametrosyBases.Click

        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                Module_rutinasGlobalesPharma360.abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()
                T_PARAMETROSTableAdapter.Fill(Me.DS_t_parametros_ADMIN.T_PARAMETROS)
                Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, Module_rutinasGlobalesPharma360.LeeExcepcion(ex), String.Empty, "Error")
        Finally
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Reloads every table behind the collaborator and payment-table screens, one Fill after
    ''' another.
    ''' </summary>
    Private Sub btnRefreshColaboradores_Click(sender As Object, e As EventArgs) Handles btnRefreshColaboradores.Click

        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                Module_rutinasGlobalesPharma360.abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()
                ' If one Fill throws, the tables filled before it keep their new data and the ones
                ' after it keep their old data.
                Me.T_TABLA_PAGOSTableAdapter1.Fill(Me.DS_t_tabla_pagos_ADMIN.T_TABLA_PAGOS)
                Me.V_TABLA_PAGOSTableAdapter.Fill(Me.DS_v_tabla_pagos.V_TABLA_PAGOS)

                ' This parameters load goes into DS_distrito through a second adapter instance,
                ' T_PARAMETROSTableAdapter1, and is separate from DS_t_parametros_ADMIN, which the
                ' parameter save writes.
                Me.T_PARAMETROSTableAdapter1.Fill(Me.DS_distrito.T_PARAMETROS)
                Me.T_FUNCIONTableAdapter.Fill(Me.DS_funcion.T_FUNCION)
                ' Only this collaborator table is written back by the collaborator save; the other
                ' tables loaded here are read-only from these handlers.
                Me.T_COLABORADORTableAdapter1.Fill(Me.DS_Colaborador_ADMIN.T_COLABORADOR)
                Me.V_INTERFASE_COLABORADORTableAdapter.Fill(Me.DS_V_INTERFASE_COLABORADOR.V_INTERFASE_COLABORADOR)
                Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, Module_rutinasGlobalesPharma360.LeeExcepcion(ex), String.Empty, "Error")
        Finally
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
        End Try
    End Sub
    ''' <summary>
    ''' Collaborator save. Unlike the other saves, the wait form opens before Validate and EndEdit,
    ''' though it still comes after the question.
    ''' </summary>
    Private Sub btnGrabarColaboradores_Click(sender As Object, e As EventArgs) Handles btnGrabarColaboradores.Click

        Try
            ' This entry is logged before the permission check and the answer, so it is recorded
            ' even when nothing is saved.
            Module_CapaAccesoDatos.registraLogConeccionyAccion(vg_usuario, "Grabó colaboradores")
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                Dim result As Integer = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, "Grabar Información Colaboradores")
                Module_rutinasGlobalesPharma360.abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()
                Me.Validate()
                Me.BindingSource_DS_Colaborador_admin.EndEdit()

                If (result = MsgBoxResult.Yes) Then

                    ' Update writes the pending changes of DS_Colaborador_ADMIN through
                    ' T_COLABORADORTableAdapter1, the same adapter the collaborator refresh fills
                    ' it with.
                    Me.T_COLABORADORTableAdapter1.Update(Me.DS_Colaborador_ADMIN)
                    Module_CapaAccesoDatos.registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " + System.Reflection.MethodBase.GetCurrentMethod().Name)
                    Module_AlertasMensajesSistema.despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)

                ElseIf (result = MsgBoxResult.No) Then
                    ' A No undoes all pending changes in DS_Colaborador_ADMIN, not only the
                    ' current row.
                    Me.DS_Colaborador_ADMIN.RejectChanges()
                End If
                Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch exsql As SqlClient.SqlException
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            Module_rutinasGlobalesPharma360.gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, exsql.Number, exsql.Message, exsql.Procedure)
        Catch ex As Exception
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, Module_rutinasGlobalesPharma360.LeeExcepcion(ex), String.Empty, "Error")
        Finally
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
        End Try

    End Sub

    ' "Add new" of the navigator: under Mono BindingSource.AddNew leaves the position on the record shown, so the
    ' new row is made the current one, as on .NET, and the bound fields show it.
    Private Sub BindingSource_DS_Colaborador_admin_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles BindingSource_DS_Colaborador_admin.ListChanged
        ' Rows added by Fill also raise ItemAdded, but they are not IsNew. Only a row just created
        ' with AddNew moves the position, so a reload does not jump the current record. Example:
        ' after AddNew with three existing rows, NewIndex is 3, and Position becomes 3.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(BindingSource_DS_Colaborador_admin(e.NewIndex), DataRowView).IsNew Then BindingSource_DS_Colaborador_admin.Position = e.NewIndex
    End Sub

    ''' <summary>
    ''' Refreshes the base-year choices for the selected plan type, then reloads the items and the
    ''' mirror copy.
    ''' </summary>
    Private Sub ToolStripButtonRefrescarProductosEspejp_Click(sender As Object, e As EventArgs) Handles ToolStripButtonRefrescarProductosEspejp.Click

        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                ' The wait form opens before the input check, so an early exit relies on Finally
                ' to close it.
                Call Module_rutinasGlobalesPharma360.abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)

                ' Only the destination years and the plan version are required here; the base-year
                ' selector is the one this handler fills.
                If (String.IsNullOrEmpty(Me.ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto.Text) Or
                        String.IsNullOrEmpty(Me.cmb_versionPLANBaseSP_DistribuirPresupuesto.Text)) Then
                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Datos Incompletos. Debe seleccionar todos los Datos [Plan Rotacion/Venta] [Año Base] [Año a generar Plan] y para realizar el proceso de ejecución", String.Empty, "Alerta")
                    Exit Sub
                Else

                Me.Focus()

                Dim str_ppto As String = Me.cmb_versionPLANBaseSP_DistribuirPresupuesto.Text
                ' The comparison uses the upper-cased text. Example: "Venta Directa" becomes
                ' "VENTA DIRECTA" and loads the years from V_VENTAS_FACT, while "Rotacion" loads
                ' them from V_ROTACION_FACT. Any other text leaves the selector as it was.
                If str_ppto.ToUpper.Equals("VENTA DIRECTA") Then
                    Module_CapaAccesoDatos.LLenaSelector_XtraCheckedComboBoxEdit_FechaAnio_DesdeObjetoDB(Me.ChkcmbBoxEdit_AnioBaseSP_DistribuirPresupuesto, "V_VENTAS_FACT")
                ElseIf str_ppto.ToUpper.Equals("ROTACION") Then
                    Module_CapaAccesoDatos.LLenaSelector_XtraCheckedComboBoxEdit_FechaAnio_DesdeObjetoDB(Me.ChkcmbBoxEdit_AnioBaseSP_DistribuirPresupuesto, "V_ROTACION_FACT")
                End If

                ' Items and mirror data are reloaded whichever branch ran, including when no year
                ' source matched.
                Me.T_ITEMSTableAdapter1.Fill(Me.DS_ItemsSinHistoriaDistribucion.T_ITEMS)
                Call visualizayActualizaInformacionEspejoItems()
                Call Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
                End If

            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As Exception
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, Module_rutinasGlobalesPharma360.LeeExcepcion(ex), String.Empty, "Error")
        Finally
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the item view and the mirror copy for the plan in vg_plan_anio_generado and
    ''' vg_plan_version. It closes the wait form itself, so a caller finds it closed on return.
    ''' </summary>
    Private Sub visualizayActualizaInformacionEspejoItems()

        Try
            ' Both FillBy queries load the same V_ITEMS table. With the adapter's ClearBeforeFill
            ' on, only the rows of the second query remain; with it off, the two result sets are
            ' combined.
            Me.V_ITEMSTableAdapter.FillBy_ItemsexistentesenPlanxAnio(Me.DS_V_ITEMS.V_ITEMS)
            Me.V_ITEMSTableAdapter.FillBy_ItemsNOexistentesenPlanxAnio(Me.DS_V_ITEMS.V_ITEMS)
            ' The mirror copy is filled with the same year and version that the budget
            ' distribution used.
            Me.T_COPIAESPEJO_ITEMSTableAdapter.Fill(Me.DS_CopiaEspejo_Items.T_COPIAESPEJO_ITEMS, vg_plan_anio_generado, vg_plan_version)
            Call Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
        Catch ex As Exception
            ' The error is shown here and not rethrown, so callers carry on as if the refresh had
            ' succeeded.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, Module_rutinasGlobalesPharma360.LeeExcepcion(ex), String.Empty, "Error")
        Finally
            Call Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
        End Try
    End Sub


End Class
