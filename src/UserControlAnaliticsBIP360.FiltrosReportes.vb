' Sets up the report-filter panel of the analytics user control and handles the events that feed
' report generation. habilitaOpcionesFiltroReportes first passes False to
' HabilitaDesHabilitaTodosLoscomponentesReportesBI, then matches a report name against resource
' strings to decide which controls to show and enable: date, period, mail, business-line, region,
' campaign, collaborator and doctor-file-version. The campaign list handler keeps a single
' campaign checked, and the refresh button reloads data through preparaInformacion. The
' strategic-report link fills shared name, subject, body and description fields before calling
' preparaVariablesEjecucionReporte. Every handler opens and closes the P360 wait form and reports
' errors through despliegaAlertaP360yMessageBox with LeeExcepcion.
Imports DevExpress.XtraCharts.Designer.Native
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraPdfViewer.Forms

Partial Public Class UserControlAnaliticsBIP360
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Shows and enables the filter controls for the report named in reporte, compared by plain
    ''' string equality against resource strings. The first matching branch wins, and an unmatched
    ''' name takes the Else branch. A control a branch does not touch keeps whatever state the reset
    ''' call below leaves it in, so adding a control to a report means setting it explicitly in that
    ''' report's branch.
    ''' </summary>
    Public Sub habilitaOpcionesFiltroReportes(reporte As String)
        Try
            ' The title is reset on every call because the panel, prescription and NORREFEN branches
            ' change it to the individualized report text.
            GroupControlColaboradoresContactosNotificaciones.Text = "Seleccione los colaboradores para envío de notificaciones."
            ' Called before any branch so each branch only has to switch on what its report needs,
            ' starting from the same baseline state rather than from the previous report's layout.
            HabilitaDesHabilitaTodosLoscomponentesReportesBI(False)

            ' Management report: start date, period, mail option, business lines and regions. It
            ' is the widest date-plus-period layout, and the Cyritia1 branch below repeats it
            ' exactly.
            If reporte = My.Resources.recurso_reporte_Gerencial_nombre Then
                ComboBox_fechaCorteInicio_Reportes.Enabled = True
                ComboBox_fechaCorteInicio_Reportes.Visible = True
                Label_ComboBox_fechaCorteInicio_Reportes.Visible = True

                ComboBox_periodo_Reportes.Enabled = True
                ComboBox_periodo_Reportes.Visible = True
                Label_ComboBox_periodo_Reportes.Visible = True

                CheckBox_enviaMail_Reportes.Enabled = True
                CheckBox_enviaMail_Reportes.Visible = True
                Label_CheckBox_enviaMail_Reportes.Visible = True

                ListBox_LineasNegocio_Reportes.Enabled = True
                ListBox_LineasNegocio_Reportes.Visible = True
                Label_ListBox_LineasNegocio_Reportes.Visible = True

                Label_ListBox_Regiones_Reportes.Enabled = True
                Label_ListBox_Regiones_Reportes.Visible = True
                ListBox_Regiones_Reportes.Enabled = True
                ListBox_Regiones_Reportes.Visible = True
            ElseIf reporte = My.Resources.recurso_reporte_Estrategico1_nombre Then
                ComboBox_fechaCorteInicio_Reportes.Enabled = True
                ComboBox_fechaCorteInicio_Reportes.Visible = True
                Label_ComboBox_fechaCorteInicio_Reportes.Visible = True

                CheckBox_enviaMail_Reportes.Enabled = True
                CheckBox_enviaMail_Reportes.Visible = True
                Label_CheckBox_enviaMail_Reportes.Visible = True

                ListBox_LineasNegocio_Reportes.Enabled = True
                ListBox_LineasNegocio_Reportes.Visible = True
                Label_ListBox_LineasNegocio_Reportes.Visible = True

                Label_ListBox_Regiones_Reportes.Enabled = True
                Label_ListBox_Regiones_Reportes.Visible = True
                ListBox_Regiones_Reportes.Enabled = True
                ListBox_Regiones_Reportes.Visible = True

            ElseIf reporte = My.Resources.recurso_reporte_Cyritia1_nombre Then
                ComboBox_fechaCorteInicio_Reportes.Enabled = True
                ComboBox_fechaCorteInicio_Reportes.Visible = True
                Label_ComboBox_fechaCorteInicio_Reportes.Visible = True

                ComboBox_periodo_Reportes.Enabled = True
                ComboBox_periodo_Reportes.Visible = True
                Label_ComboBox_periodo_Reportes.Visible = True

                CheckBox_enviaMail_Reportes.Enabled = True
                CheckBox_enviaMail_Reportes.Visible = True
                Label_CheckBox_enviaMail_Reportes.Visible = True

                ListBox_LineasNegocio_Reportes.Enabled = True
                ListBox_LineasNegocio_Reportes.Visible = True
                Label_ListBox_LineasNegocio_Reportes.Visible = True

                Label_ListBox_Regiones_Reportes.Enabled = True
                Label_ListBox_Regiones_Reportes.Visible = True
                ListBox_Regiones_Reportes.Enabled = True
                ListBox_Regiones_Reportes.Visible = True

            ElseIf reporte = My.Resources.recurso_reporte_Cyritia2_nombre Then
                ComboBox_fechaCorteInicio_Reportes.Enabled = True
                ComboBox_fechaCorteInicio_Reportes.Visible = True
                Label_ComboBox_fechaCorteInicio_Reportes.Visible = True

                CheckBox_enviaMail_Reportes.Visible = True
                CheckBox_enviaMail_Reportes.Enabled = True
                Label_CheckBox_enviaMail_Reportes.Visible = True

                ListBox_LineasNegocio_Reportes.Enabled = True
                ListBox_LineasNegocio_Reportes.Visible = True
                Label_ListBox_LineasNegocio_Reportes.Visible = True

                Label_ListBox_Regiones_Reportes.Enabled = True
                Label_ListBox_Regiones_Reportes.Visible = True
                ListBox_Regiones_Reportes.Enabled = True
                ListBox_Regiones_Reportes.Visible = True

            ElseIf reporte = My.Resources.recurso_reporte_FuerzaVentasPanelProductos_nombre OrElse reporte = My.Resources.recurso_reporte_FuerzaVentasPanelProductos_sinDDD_nombre Then
                ComboBox_fechaCorteInicio_Reportes.Enabled = True
                ComboBox_fechaCorteInicio_Reportes.Visible = True
                Label_ComboBox_fechaCorteInicio_Reportes.Visible = True

                ComboBox_periodo_Reportes.Enabled = True
                ComboBox_periodo_Reportes.Visible = True
                Label_ComboBox_periodo_Reportes.Visible = True

                CheckBox_enviaMail_Reportes.Enabled = True
                CheckBox_enviaMail_Reportes.Visible = True
                Label_CheckBox_enviaMail_Reportes.Visible = True

                ListBox_LineasNegocio_Reportes.Enabled = True
                ListBox_LineasNegocio_Reportes.Visible = True
                Label_ListBox_LineasNegocio_Reportes.Visible = True

                Label_ListBox_Regiones_Reportes.Enabled = True
                Label_ListBox_Regiones_Reportes.Visible = True
                ListBox_Regiones_Reportes.Enabled = True
                ListBox_Regiones_Reportes.Visible = True

                'seccion para habilitar colaboradores en el reporte
                GroupControlColaboradoresContactosNotificaciones.Text = "Seleccione los colaboradores para generar reporte individualizado."
                GroupControlColaboradoresContactosNotificaciones.Visible = True
                GroupControlColaboradoresContactosNotificaciones.Enabled = True


                ' All regions and lines are preselected here. The NORREFEN branch and the Else branch
                ' clear them again, so switching reports does not carry this selection over.
                CheckeaTodaslasRegiones(True)
                CheckeaTodaslasLineas(True)

            ElseIf reporte = My.Resources.recurso_reporte_ProductividadRecetaria_nombre Then
                ' Prescription productivity uses the start date and the medical campaign list,
                ' whose handler allows only one checked campaign. Unlike the sales-force branch,
                ' this branch does not call CheckeaTodaslasRegiones or CheckeaTodaslasLineas.
                ComboBox_fechaCorteInicio_Reportes.Enabled = True
                ComboBox_fechaCorteInicio_Reportes.Visible = True
                Label_ComboBox_fechaCorteInicio_Reportes.Visible = True

                ListBox_CampanasMedicas_Reportes.Enabled = True
                ListBox_CampanasMedicas_Reportes.Visible = True
                Label_ListBox_CampanasMedicas_Reportes.Visible = True

                ' Regions are switched off explicitly here as well as by the baseline reset, so
                ' this report never shows the region list.
                Label_ListBox_Regiones_Reportes.Enabled = False
                Label_ListBox_Regiones_Reportes.Visible = False
                ListBox_Regiones_Reportes.Enabled = False
                ListBox_Regiones_Reportes.Visible = False

                'seccion para habilitar colaboradores en el reporte
                GroupControlColaboradoresContactosNotificaciones.Text = "Seleccione los colaboradores para generar reporte individualizado."
                GroupControlColaboradoresContactosNotificaciones.Visible = True
                GroupControlColaboradoresContactosNotificaciones.Enabled = True

            ElseIf reporte = My.Resources.recurso_reporte_GeneraInformacionB2B Then
                ' Every date, period, mail and region control is hidden explicitly, and the
                ' collaborator group is not shown, so this report gets no user filters from this
                ' panel.
                ComboBox_fechaCorteInicio_Reportes.Enabled = False
                ComboBox_fechaCorteInicio_Reportes.Visible = False
                Label_ComboBox_fechaCorteInicio_Reportes.Visible = False

                ComboBox_periodo_Reportes.Enabled = False
                ComboBox_periodo_Reportes.Visible = False
                Label_ComboBox_periodo_Reportes.Visible = False

                CheckBox_enviaMail_Reportes.Enabled = False
                CheckBox_enviaMail_Reportes.Visible = False
                Label_CheckBox_enviaMail_Reportes.Visible = False

                Label_ListBox_Regiones_Reportes.Enabled = False
                Label_ListBox_Regiones_Reportes.Visible = False
                ListBox_Regiones_Reportes.Enabled = False
                ListBox_Regiones_Reportes.Visible = False

            ElseIf reporte = My.Resources.recurso_reporte_ModeloNORREFENRankingMensual_nombre Or
                    reporte = My.Resources.recurso_reporte_ModeloNORREFENComisionesVentas_nombre Or
                    reporte = My.Resources.recurso_reporte_ModeloNORREFENComisionesRX_nombre Or
                    reporte = My.Resources.recurso_reporte_ModeloNORREFENComisionesMDO_nombre Or
                     reporte = My.Resources.recurso_reporte_ComisionesColaborador_nombre Or
                     reporte = My.Resources.recurso_reporte_ParametrosRankingMensual_nombre Or
                     reporte = My.Resources.recurso_reporte_SegmentosRanqueados_nombre Or
                     reporte = My.Resources.recurso_reporte_ResultadosMensualesIncentivos_nombre Or
                         reporte = My.Resources.recurso_reporte_ResultadosMensualesIncentivosMod2_nombre Or
                         reporte = My.Resources.recurso_reporte_VisitaCapacitacion_nombre Or
                         reporte = My.Resources.recurso_reporte_VisitaCaras_nombre Or
                         reporte = My.Resources.recurso_reporte_VisitaExhibiciones_nombre Or
                         reporte = My.Resources.recurso_reporte_PerformanceVisita_nombre Or
                         reporte = My.Resources.recurso_reporte_PerformanceVisitaxSupervisor_nombre Then

                'activa la seccion de colaboradores y se especifica que es para generar reporte individualizado por rep
                GroupControlColaboradoresContactosNotificaciones.Text = "Seleccione los colaboradores para generar reporte individualizado."
                GroupControlColaboradoresContactosNotificaciones.Visible = True
                GroupControlColaboradoresContactosNotificaciones.Enabled = True

                ' The region list is hidden for this whole group, so its checks and the line
                ' checks are cleared to stop a selection left by the sales-force branch from
                ' reaching these reports.
                CheckeaTodaslasRegiones(False)
                CheckeaTodaslasLineas(False)

                ' Start date is enabled for the whole group; the two performance-visit reports
                ' override it further down in this branch.
                ComboBox_fechaCorteInicio_Reportes.Enabled = True
                ComboBox_fechaCorteInicio_Reportes.Visible = True
                Label_ComboBox_fechaCorteInicio_Reportes.Visible = True

                ' NORREFEN, commission, ranking, incentive and visit reports use the start date only,
                ' never the period combo.
                ComboBox_periodo_Reportes.Enabled = False
                ComboBox_periodo_Reportes.Visible = False
                Label_ComboBox_periodo_Reportes.Visible = False

                CheckBox_enviaMail_Reportes.Enabled = True
                CheckBox_enviaMail_Reportes.Visible = True
                Label_CheckBox_enviaMail_Reportes.Visible = True

                ' Regions stay hidden for every report in this group; filtering goes through the
                ' collaborator selection instead.
                Label_ListBox_Regiones_Reportes.Enabled = False
                Label_ListBox_Regiones_Reportes.Visible = False
                ListBox_Regiones_Reportes.Enabled = False
                ListBox_Regiones_Reportes.Visible = False

                ' The three visit reports (training, faces, exhibitions) also show the end date,
                ' giving them a start-to-end range instead of a single cut date.
                If reporte = My.Resources.recurso_reporte_VisitaCapacitacion_nombre Or
                    reporte = My.Resources.recurso_reporte_VisitaCaras_nombre Or
                         reporte = My.Resources.recurso_reporte_VisitaExhibiciones_nombre Then
                    ComboBox_fechaCorteFin_Reportes.Enabled = True
                    ComboBox_fechaCorteFin_Reportes.Visible = True
                    Label_ComboBox_fechaCorteFin_Reportes.Visible = True
                ElseIf reporte = My.Resources.recurso_reporte_PerformanceVisita_nombre Or reporte = My.Resources.recurso_reporte_PerformanceVisitaxSupervisor_nombre Then

                    'aqui reduce la lista de colaboradores 
                    'llama de nuevo la ultima informacion cargada del fichero medico
                    If reporte = My.Resources.recurso_reporte_PerformanceVisita_nombre Then
                        ' Visit performance by rep shows only the REPs toggle and reloads
                        ' collaborators with type 1. The supervisor variant shows the SUPs and
                        ' GERs toggles and loads type 2.
                        CheckButtonOnlyREPs.Visible = True
                        CheckButtonOnlySUPs.Visible = False
                        CheckButtonOnlyGERs.Visible = False
                        consultaColaboradoresbyTipo(1)
                    ElseIf reporte = My.Resources.recurso_reporte_PerformanceVisitaxSupervisor_nombre Then
                        CheckButtonOnlyREPs.Visible = False
                        CheckButtonOnlySUPs.Visible = True
                        CheckButtonOnlyGERs.Visible = True
                        consultaColaboradoresbyTipo(2)
                    End If
                    ' These assignments run after the group-wide start-date enabling above, so the
                    ' last write wins. Both performance reports end up filtered by doctor-file
                    ' version instead of by any date.
                    ComboBox_fechaCorteInicio_Reportes.Enabled = False
                    ComboBox_fechaCorteInicio_Reportes.Visible = False
                    Label_ComboBox_fechaCorteInicio_Reportes.Visible = False

                    ComboBox_fechaCorteFin_Reportes.Enabled = False
                    ComboBox_fechaCorteFin_Reportes.Visible = False
                    Label_ComboBox_fechaCorteFin_Reportes.Visible = False

                    cmbVersionFicheroMedico_RX.Enabled = True
                    cmbVersionFicheroMedico_RX.Visible = True
                    Label_cmbVersionFicheroMedico_RX.Visible = True

                ElseIf reporte = My.Resources.recurso_reporte_ComisionesColaborador_nombre Then
                    ' Collaborator commissions hides the end date explicitly. The other reports in
                    ' this group that match none of these inner branches leave it in its
                    ' post-reset state.
                    ComboBox_fechaCorteFin_Reportes.Enabled = False
                    ComboBox_fechaCorteFin_Reportes.Visible = False
                    Label_ComboBox_fechaCorteFin_Reportes.Visible = False
                End If

            Else
                ' Fallback for any report name not matched above: start date and mail only. Region
                ' and line checks are cleared so a selection from an earlier report is not carried
                ' in.
                CheckeaTodaslasRegiones(False)
                CheckeaTodaslasLineas(False)

                ComboBox_fechaCorteInicio_Reportes.Enabled = True
                ComboBox_fechaCorteInicio_Reportes.Visible = True
                Label_ComboBox_fechaCorteInicio_Reportes.Visible = True

                ' End date and period are hidden, so reports in this branch use the single
                ' start-date cut.
                ComboBox_fechaCorteFin_Reportes.Enabled = False
                ComboBox_fechaCorteFin_Reportes.Visible = False
                Label_ComboBox_fechaCorteFin_Reportes.Visible = False

                ComboBox_periodo_Reportes.Enabled = False
                ComboBox_periodo_Reportes.Visible = False
                Label_ComboBox_periodo_Reportes.Visible = False

                CheckBox_enviaMail_Reportes.Enabled = True
                CheckBox_enviaMail_Reportes.Visible = True
                Label_CheckBox_enviaMail_Reportes.Visible = True

                Label_ListBox_Regiones_Reportes.Enabled = False
                Label_ListBox_Regiones_Reportes.Visible = False
                ListBox_Regiones_Reportes.Enabled = False
                ListBox_Regiones_Reportes.Visible = False

                ComboBox_fechaCorteFin_Reportes.Enabled = False
                ComboBox_fechaCorteFin_Reportes.Visible = False
                Label_ComboBox_fechaCorteFin_Reportes.Visible = False

            End If
        Catch ex As Exception
            ' Wraps the failure in a new exception whose message is the original text followed
            ' directly by the method signature from reflection, so the caller's error display
            ' names where it arose.
            Throw New Exception(ex.Message & Reflection.MethodBase.GetCurrentMethod().ToString)
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Runs on every check change in the region list. Whatever the path, the Finally block calls
    ''' cerrarP360WaitForm.
    ''' </summary>
    Private Sub ListBox_RegionMailReportes_ItemCheck(sender As Object, e As DevExpress.XtraEditors.Controls.ItemCheckEventArgs) _
          Handles ListBox_Regiones_Reportes.ItemCheck
        Try


        Catch Ex As Exception
            ' On error the wait form is closed before the alert so the message box is not hidden
            ' behind it.
            cerrarP360WaitForm()
            Call despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(Ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Keeps at most one medical campaign checked in the campaign list, and only for users holding
    ''' the OperadorGeneralSistemaFunc permission.
    ''' </summary>
    Private Sub ListBox_campanasReportes_ItemCheck(sender As Object, e As DevExpress.XtraEditors.Controls.ItemCheckEventArgs) Handles ListBox_CampanasMedicas_Reportes.ItemCheck
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            ' Permission is checked on each click, not once when the panel is built.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                ' e.State is the state the item is moving to. Example: with items 0 to 3 and item
                ' 2 being checked, items 0, 1 and 3 are unchecked, leaving only item 2.
                If e.State = CheckState.Checked Then
                    ' If sender is not a CheckedListBoxControl, chkListBox is Nothing and the loop
                    ' throws; the Catch below then shows the error.
                    Dim chkListBox As DevExpress.XtraEditors.CheckedListBoxControl = TryCast(sender, DevExpress.XtraEditors.CheckedListBoxControl)
                    For i As Integer = 0 To chkListBox.ItemCount - 1
                        If i <> e.Index Then
                            ' If these unchecks raise this event again, they arrive with an
                            ' Unchecked state and leave through Exit Sub, so no further unchecking
                            ' cascades.
                            chkListBox.SetItemChecked(i, False)
                        End If
                    Next
                Else
                    ' Exit Sub inside Try still runs the Finally block, so the wait form opened
                    ' above is closed on this path too.
                    Exit Sub
                End If

            Else
                ' Without the permission only the alert is shown; other checked campaigns are not
                ' cleared.
                despliegaAlertaP360yMessageBox(oFormularioContenedor, oRetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), oRetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

            cerrarP360WaitForm()
        Catch Ex As Exception
            cerrarP360WaitForm()
            Call despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(Ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub btnRefrescarParametrosReportes_Click(sender As Object, e As EventArgs) Handles btnRefrescarParametrosReportes.Click
        Try


            ' The wait form stays up for the whole preparaInformacion call and is closed on
            ' success, on error and again in Finally.
            abrirP360WaitForm("Procesando información Plan 'Mes'' y 'Mes + 1'...")

            preparaInformacion("TODOS")

            cerrarP360WaitForm()

        Catch Ex As Exception
            cerrarP360WaitForm()
            Call despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(Ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
    Private Sub CheckBox_enviaMail_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_enviaMail_Reportes.CheckedChanged


    End Sub

    ''' <summary>
    ''' Makes the strategic report the current one by filling the shared name, e-mail subject,
    ''' e-mail body and description fields, then prepares its execution through
    ''' preparaVariablesEjecucionReporte.
    ''' </summary>
    Private Sub NavBar_Item_ReporteEstrategico_Estrategico1_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles NavBar_Item_ReporteEstrategico_Estrategico1.LinkClicked


        Try

            'se carga la descripcion del reporte Estrategico
            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_Estrategico1_nombre
            vg_subjectEmail = My.Resources.recurso_reporte_Estrategico1_email_subject
            vg_descripcionEmail = My.Resources.recurso_reporte_Estrategico1_email_body
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_Estrategico1_descripcion

            LabelControlNombreReporteVigente.Text = NavBar_Item_ReporteEstrategico_Estrategico1.Caption

            ' Only users with OperadorGeneralSistemaFunc reach the report preparation; others get
            ' the informational alert and nothing is prepared.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                ' Receives the name and description just stored in the shared fields, with the
                ' strategic preview resource and "Devexpress" as the report engine argument.
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.preview_ReporteEstrategico1, v_descripcionReporteAnaliticsBI, "Devexpress", v_nombreReporteAnaliticsBI)


                cerrarP360WaitForm()


            Else
                despliegaAlertaP360yMessageBox(oFormularioContenedor, oRetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), oRetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch Ex As Exception
            ' Closes the wait form before the error alert; Finally closes it again on every exit
            ' path.
            cerrarP360WaitForm()
            Call despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(Ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try


    End Sub

End Class
