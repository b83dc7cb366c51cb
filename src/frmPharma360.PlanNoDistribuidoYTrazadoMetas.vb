' Handles the plan-without-distribution, sales projection, goal-tracing and prescription-campaign
' screens of the main form. Refresh handlers fill typed datasets through their table adapters;
' save handlers ask for confirmation, push edits with the adapter's Update, and then reload or
' reprocess the data. The plan handlers share state through vg_plan_version and
' vg_plan_anio_generado: the version combo writes vg_plan_version, and the plan refresh and the
' projection read both globals instead of the combo text. Each handler that opens the wait form
' also closes it in Finally, so an Exit Sub or an exception still dismisses it.
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports Pharma360.Module_CapaAccesoDatos
Imports Pharma360.Module_rutinasGlobalesPharma360
Imports Pharma360.Module_VariablesGlobalesP360
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmPharma360

    ''' <summary>
    ''' Reevaluates which options are enabled, behind the wait form and without a permission check.
    ''' It has no Handles clause, so it runs only when attached with AddHandler.
    ''' </summary>
    Private Sub img_logoEmpresa_DoubleClick(sender As Object, e As EventArgs)
        Try
            abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)
            habilitaDeshabilitaOpcionesP360()
            cerrarP360WaitForm()
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
    Private Sub rgReportFACTRotacion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgReportFACTRotacion.SelectedIndexChanged
        Try
            ' Each change of the selected report option rebuilds the historic rotation cube
            ' report; a user without the permission gets the alert instead.
            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then
                abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)
                SeteaReporte_CuboHistoricoRotacion()
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                 Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"),
                String.Empty, "Alerta")
            End If

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
    Private Sub btnRefrescaPlanNoDistribuido_Click(sender As Object, e As EventArgs) Handles btnRefrescaPlanNoDistribuido.Click
        Try
            ' The validation and the Fill happen in refrescaPlanNoDistribuido, which opens and
            ' closes the wait form again inside this one.
            abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacionValidacion)
            refrescaPlanNoDistribuido()
            cerrarP360WaitForm()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub refrescaPlanNoDistribuido()
        Try
            abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacionValidacion)
            ' Only checks that the version and destination-year combos are not empty, and Or
            ' evaluates both sides. Example: a chosen version with no destination year shows the
            ' alert and leaves, and Finally still closes the wait form.
            If String.IsNullOrEmpty(cmb_versionPLANBaseSP_DistribuirPresupuesto.Text) Or String.IsNullOrEmpty(ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto.Text) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_seleccionarDatosEjecucionProceso,
                                               "Seleccione los datos 'Histórico base para generar presupuesto' " +
                                               "y 'Generar presupuesto para año', para proseguir",
                                               String.Empty, "Alerta")
                Exit Sub
            End If
            ' The Fill takes the year and version from vg_plan_anio_generado and vg_plan_version,
            ' not from the combos checked above, so those globals must already hold the user's
            ' selection.
            Me.V_APP_PLAN_VENTAS_SIN_DISTRIBUIRTableAdapter.Fill(Me.DS_V_APP_PLAN_VENTAS_SIN_DISTRIBUIR.V_APP_PLAN_VENTAS_SIN_DISTRIBUIR, vg_plan_anio_generado, vg_plan_version)
            cerrarP360WaitForm()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub


    Private Sub cmbversionSP_DistribuirPresupuesto_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_versionPLANBaseSP_DistribuirPresupuesto.SelectedIndexChanged
        Try
            abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)
            ' The later refresh and projection read vg_plan_version as written here, so the
            ' version combo must change before they run.
            vg_plan_version = cmb_versionPLANBaseSP_DistribuirPresupuesto.Text
            Dim versionPlanSelccionado As String = cmb_versionPLANBaseSP_DistribuirPresupuesto.Text
            ' ToUpper makes the match case-insensitive, so 'Venta directa' selects V_VENTAS_FACT.
            ' A version other than the two listed leaves the base-year combo with its current
            ' items.
            Select Case versionPlanSelccionado.ToUpper
                Case "VENTA DIRECTA"
                    LLenaSelector_XtraCheckedComboBoxEdit_FechaAnio_DesdeObjetoDB(ChkcmbBoxEdit_AnioBaseSP_DistribuirPresupuesto, "V_VENTAS_FACT")
                Case "ROTACION"
                    LLenaSelector_XtraCheckedComboBoxEdit_FechaAnio_DesdeObjetoDB(ChkcmbBoxEdit_AnioBaseSP_DistribuirPresupuesto, "V_ROTACION_FACT")
            End Select
            ' Runs for every version, including ones the Select ignores.
            visualizayActualizaInformacionEspejoItems()
            cerrarP360WaitForm()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Runs a growth-method projection of the budget for the selected plan through
    ''' DB_ProyectaPresupuestoBasadoMetodosCrecimiento, then logs it. The wait-form text includes
    ''' p_MetodoProyeccion, so the user sees which method is being applied.
    ''' </summary>
    Private Sub AplicacionMetodoProyeccionPlanNoDistribuido(ByVal p_versionplan As String,
                                                  ByVal p_anioPlanGenerado As Integer,
                                                  ByVal p_MetodoProyeccion As String,
                                                  ByVal p_periodo As String,
                                                  ByVal p_corte_auditoria As Date,
                                                  ByVal p_desagregacion As String)
        Try
            abrirP360WaitForm(" Aplicando Proyección " + p_MetodoProyeccion + " sobre Plan No Distribuido  ...")
            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then
                ' Only the destination-year combo is checked here. On empty, a critical message
                ' box appears, Exit Sub leaves the Try, and Finally closes the wait form opened
                ' above.
                If String.IsNullOrEmpty(ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto.Text) Then
                    MsgBox(My.Resources.mensaje_seleccionarDatosEjecucionProceso, MsgBoxStyle.Critical, "Seleccione los datos 'Histórico base para generar presupuesto' y 'Generar plan para año' para proseguir")
                    Exit Sub
                End If
                Focus()
                ' Version and year come from the globals vg_plan_version and
                ' vg_plan_anio_generado. Method, period, audit cutoff and breakdown come from the
                ' arguments, and vg_usuario is passed along.
                DB_ProyectaPresupuestoBasadoMetodosCrecimiento(vg_plan_version, vg_plan_anio_generado, p_MetodoProyeccion, p_periodo, p_corte_auditoria, p_desagregacion, vg_usuario)
                registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de proyección de presupuesto: Versión:" + vg_plan_version + ", usando metodo de proyección" + p_MetodoProyeccion + ", año:" + vg_plan_anio_generado.ToString + System.Reflection.MethodInfo.GetCurrentMethod.Name)
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                                        Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"),
                                        String.Empty, "Alerta")
            End If
            cerrarP360WaitForm()
        Catch employeeExistsException As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, employeeExistsException.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub ListBox_RegionMailReportes_ItemCheck(sender As Object, e As DevExpress.XtraEditors.Controls.ItemCheckEventArgs)
        Try
            abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacionValidacion)

            ' vg_checkeaAutomaticaTodasRegiones lets code that checks many regions at once bypass
            ' the single-selection rule below.
            If vg_checkeaAutomaticaTodasRegiones Then Exit Sub
            ' Unchecking needs no work. If the SetItemChecked(i, False) calls below raise this
            ' event again, those calls carry an unchecked state and leave here.
            If e.State <> System.Windows.Forms.CheckState.Checked Then
                Exit Sub
            End If

            ' sender must be a CheckedListBoxControl; otherwise lb is Nothing, the loop throws,
            ' and the handler ends in the error alert.
            Dim lb As DevExpress.XtraEditors.CheckedListBoxControl = TryCast(sender, DevExpress.XtraEditors.CheckedListBoxControl)
            ' Keeps only the newly checked item. With four regions and index 2 checked, indexes 0,
            ' 1 and 3 are cleared.
            For i As Integer = 0 To lb.ItemCount - 1
                If i <> e.Index Then
                    lb.SetItemChecked(i, False)
                End If
            Next
            cerrarP360WaitForm()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub
    Private Sub btnReDistribuirVentas_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub btnRefrescarTrazadoMetas_Click(sender As Object, e As EventArgs) Handles btnRefrescarTrazadoMetas.Click
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then

                ' Reloads the goal-tracing table from the database into
                ' DS_T_TRAZANDO_METAS_PRESCRIPCIONES.
                Me.T_TRAZANDO_METAS_PRESCRIPCIONESTableAdapter.Fill(Me.DS_T_TRAZANDO_METAS_PRESCRIPCIONES.T_TRAZANDO_METAS_PRESCRIPCIONES)
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                                          Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"),
                                          String.Empty, "Alerta")
            End If
            cerrarP360WaitForm()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub ToolStripButtonGrabarTrazandoMentas_Click(sender As Object, e As EventArgs) Handles btnGrabarTrazadoMetasProductividadRecetaria.Click
        Try
            ' Unlike the other save handlers here, this one has no permission check and no EndEdit
            ' on a binding source. Validate is what commits the current cell edit before Update.
            Dim R As Integer = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
            Validate()
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
            If R = MsgBoxResult.Yes Then
                Focus()
                ' Update writes the added, changed and deleted rows of the whole dataset in one
                ' call.
                Me.T_TRAZANDO_METAS_PRESCRIPCIONESTableAdapter.Update(Me.DS_T_TRAZANDO_METAS_PRESCRIPCIONES)
                ' The Fill after Update reloads the table, so the grid shows the rows as stored
                ' after the save.
                Me.T_TRAZANDO_METAS_PRESCRIPCIONESTableAdapter.Fill(Me.DS_T_TRAZANDO_METAS_PRESCRIPCIONES.T_TRAZANDO_METAS_PRESCRIPCIONES)
                registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " + System.Reflection.MethodInfo.GetCurrentMethod.Name)
                despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente,
                                    My.Resources.mensaje_informacionGrabadaexitosamenteDetalle,
                                     String.Empty, My.Resources.DataGrabada_icon32)
            ElseIf R = MsgBoxResult.No Then
                ' RejectChanges discards every pending edit in the dataset. Neither branch closes
                ' the wait form itself; Finally does it.
                DS_T_TRAZANDO_METAS_PRESCRIPCIONES.RejectChanges()
            End If
        Catch ex As SqlClient.SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub ListBox_campanasReportes_ItemCheck(sender As Object, e As DevExpress.XtraEditors.Controls.ItemCheckEventArgs)
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
            ' Applies the same single-selection rule as the region list, but gated by the
            ' permission; a user without it gets the alert on every check.
            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then
                ' Any state other than Checked returns at once, so clearing the other items does
                ' no further work.
                If e.State <> System.Windows.Forms.CheckState.Checked Then
                    Exit Sub
                End If
                Dim lb As DevExpress.XtraEditors.CheckedListBoxControl = TryCast(sender, DevExpress.XtraEditors.CheckedListBoxControl)
                For i As Integer = 0 To lb.ItemCount - 1
                    If i <> e.Index Then
                        lb.SetItemChecked(i, False)
                    End If
                Next
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                                         Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"),
                                         String.Empty, "Alerta")
            End If
            cerrarP360WaitForm()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the campaign panel and collaborator views used as report parameters, with no
    ''' permission check. The wait-form text is fixed in code rather than taken from resources.
    ''' </summary>
    Private Sub btnRefrescarParametrosReportes_Click(sender As Object, e As EventArgs)
        Try
            abrirP360WaitForm("Procesando información Plan 'Mes'' y 'Mes + 1'...")
            Focus()
            Me.V_APP_CAMPANAS_PANELMEDICOTableAdapter.Fill(Me.DS_V_APP_CAMPANAS_PANELMEDICO.V_APP_CAMPANAS_PANELMEDICO)
            Me.V_INTERFASE_COLABORADORTableAdapter.Fill(Me.DS_V_INTERFASE_COLABORADOR.V_INTERFASE_COLABORADOR)
            cerrarP360WaitForm()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub btnGabarCampanas_Click(sender As Object, e As EventArgs) Handles btnGrabarCampanasProductividad.Click
        Try
            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then
                Dim R As Integer = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                Validate()
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Focus()
                ' EndEdit commits the grid row being edited to the dataset before the answer is
                ' tested, so a No also discards that row's edits through RejectChanges.
                TCAMPANASPANELMEDICOBindingSource.EndEdit()
                If R = MsgBoxResult.Yes Then
                    ' Update pushes all pending rows of DS_T_CAMPANAS_PANELMEDICO. On a
                    ' SqlException the edits stay in the dataset, and the SQL alert handler
                    ' reports the error number, message and procedure.
                    Me.T_CAMPANAS_PANELMEDICOTableAdapter.Update(Me.DS_T_CAMPANAS_PANELMEDICO)
                    ' preparaInformacionProductividadRecetaria runs only after a successful
                    ' Update, so it runs after the campaigns are stored.
                    preparaInformacionProductividadRecetaria()
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " + System.Reflection.MethodInfo.GetCurrentMethod.Name)
                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente,
                                        My.Resources.mensaje_informacionGrabadaexitosamenteDetalle,
                                        String.Empty, My.Resources.DataGrabada_icon32)
                ElseIf R = MsgBoxResult.No Then
                    DS_T_CAMPANAS_PANELMEDICO.RejectChanges()
                End If
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                                         Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"),
                                         String.Empty, "Alerta")
            End If
        Catch ex As SqlClient.SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub


End Class
