' Event handlers and a permission routine for the main ribbon form: they load version selectors,
' open plan-exclusion administration, preview an incentive report and show a completion alert.
' Each handler asks oRetrieveSecurity whether the user holds "OperadorGeneralSistemaFunc". If so
' it does its work, most of them while the wait form from abrirP360WaitForm is shown; otherwise it
' shows a no-permission alert. Exceptions are reported through LeeExcepcion, and each handler's
' Finally calls cerrarP360WaitForm on every exit path. habilitaDeshabilitaOpcionesP360 makes each
' listed tab page, group box and button visible or enabled from a permission check keyed on that
' control's Name.
Imports System.Net.Http
Imports DevExpress.Dashboard
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraWizard


Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Reloads the sell-out visit version selector. When the permission check returns False the
    ''' combo is never touched, so it keeps whatever contents it had before.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs)
        Try
            ' The permission key here is a fixed string, not a control name as in
            ' habilitaDeshabilitaOpcionesP360, so this check passes or fails independently of the
            ' checks keyed on control names.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                '###############################################################################################
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                ' Focus goes back to this form once the wait form has been opened.
                Me.Focus()

                ' The combo is refilled from the database object "T_POBLACIONXREPRESXVISITA". Any
                ' failure during the load jumps to the Catch, which closes the wait form and
                ' reports the exception text.
                LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(cmbVersionRegionesVisitaFuerzaVentas_SellOut, "T_POBLACIONXREPRESXVISITA")

                ' On the success path the wait form is closed here and again in Finally, so
                ' cerrarP360WaitForm runs twice.
                cerrarP360WaitForm()
                '###############################################################################################
            Else
                ' Both the title and the body of the no-permission message are looked up through
                ' DataLayer.GetString with their Spanish keys. They are passed with an empty third
                ' argument and the "Alerta" kind.
                despliegaAlertaP360yMessageBox(Me, oRetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                                               oRetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"),
                                               String.Empty, "Alerta")
            End If
        Catch ex As Exception
            ' The Catch closes the wait form before it builds the error message. Finally closes it
            ' once more afterwards.
            cerrarP360WaitForm()
            ' LeeExcepcion turns the exception into the detail text shown under the generic
            ' execution-error resource message.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the plan-exclusion version selectors of both the sell-out and the commissions
    ''' sections, with the same permission check and wait-form steps as Button4_Click.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs)
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                '###############################################################################################
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()

                ' The same loader runs once per combo, so the two selectors are filled by separate
                ' calls. If the first call throws, the second combo is never filled and the Catch
                ' reports the error.
                LLenaSelector_WinComboBox_PlanesExclusionItems(cmbVersionPlanesExclusion_SellOut)
                LLenaSelector_WinComboBox_PlanesExclusionItems(cmbVersionPlanesExclusion_Comisiones)

                cerrarP360WaitForm()
                '###############################################################################################
            Else
                despliegaAlertaP360yMessageBox(Me, oRetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                                               oRetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"),
                                               String.Empty, "Alerta")
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the plan-exclusion administration form. Unlike the other handlers, this one opens the
    ''' wait form before the permission check.
    ''' </summary>
    Private Sub btnAdminPlan_Click(sender As Object, e As EventArgs)
        Try
            '###############################################################################################
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
            ' The check runs with the wait form already open. On denial the alert is raised while
            ' the wait form is still shown, and it is closed only after the If block and again in
            ' Finally.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                '###############################################################################################
                frmAdministracionPlanExclusion.Show()
                '###############################################################################################
            Else
                despliegaAlertaP360yMessageBox(Me, oRetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                                               oRetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"),
                                               String.Empty, "Alerta")
            End If

            '###############################################################################################
            cerrarP360WaitForm()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Previews the incentive summary report through the Crystal path. No wait form is opened here,
    ''' yet the Catch and Finally still call cerrarP360WaitForm.
    ''' </summary>
    Private Sub PrevisualizarSimulacion_Click(sender As Object, e As EventArgs)
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                '###############################################################################################
                vg_reporte_reportes_p360 = My.Resources.recurso_reporte_IncentivoPreviewResumen_nombre
                ' The report name is first stored in the shared vg_reporte_reportes_p360 and then
                ' passed on, so that variable still holds this report's name after the call. The
                ' start and end cut-off dates come from the form-level
                ' vg_reporte_bi_fecha_corte_inicio and vg_reporte_bi_fecha_corte_fin as they stand
                ' at the moment of the click.
                ejecutaReporteCrystaloDevexpress("Crystal", vg_reporte_reportes_p360, vg_reporte_bi_fecha_corte_inicio, vg_reporte_bi_fecha_corte_fin, Nothing, False)
                '###############################################################################################
            Else
                despliegaAlertaP360yMessageBox(Me, oRetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                                               oRetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"),
                                               String.Empty, "Alerta")
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' No query runs here despite the CheckedChanged name. When permitted, the handler only builds
    ''' a one-item alert list announcing that the cube query finished, and displays it.
    ''' </summary>
    Private Sub btnCargaDatos_CheckedChanged_1(sender As Object, e As EventArgs)
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                '###############################################################################################
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()

                '###############################################################################################
                Dim lstAlertas As List(Of alertasPharma360) = New List(Of alertasPharma360)

                ' Each alertasPharma360 is built from a title, a message and an icon. Here the
                ' list holds exactly one entry, with the configuration_32 resource as its icon.
                lstAlertas.Add(New alertasPharma360("Proceso finalizado", "Proceso de consulta Cubo finalizado", My.Resources.configuracion_32))
                ' The alert list is shown inside Me.Container rather than in a message box.
                despliegaListadoAlertasenFormulario(Me.Container, lstAlertas)
                '###############################################################################################
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, oRetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                                               oRetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"),
                                               String.Empty, "Alerta")
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Applies per-control permissions to the form. For each listed tab page, group box and button
    ''' it calls CheckSecurityPermission2 with the control's own Name and assigns the result to
    ''' PageVisible, Visible or Enabled. Because the Name is the permission key, renaming a control
    ''' in the designer changes which permission governs it. Controls not listed here keep the state
    ''' they already have.
    ''' </summary>
    Private Sub habilitaDeshabilitaOpcionesP360()
        Try
            'Informacion General y Fechas Procesos
            xtp_InformacionGeneralFechasProcesos.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_InformacionGeneralFechasProcesos.Name)

            'PROCESAMIENTO
            tp_Procesamiento.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(tp_Procesamiento.Name)

            ''tp_Procesamiento
            xtp_CentralProcesamientoInformacion.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_CentralProcesamientoInformacion.Name)
            ''xtp_CentralProcesamientoInformacion | Procesamiento DDD
            GroupBox_ProcesaDDD_tp_Procesamiento.Visible = oRetrieveSecurity.CheckSecurityPermission2(GroupBox_ProcesaDDD_tp_Procesamiento.Name)
            ''xtp_CentralProcesamientoInformacion | Procesamiento Rx
            GroupBox_ProcesaRX_tp_Procesamiento.Visible = oRetrieveSecurity.CheckSecurityPermission2(GroupBox_ProcesaRX_tp_Procesamiento.Name)
            ''xtp_CentralProcesamientoInformacion | Procesamiento Incentivos
            GroupBox_ProcesaIncentivos_tp_Procesamiento.Visible = oRetrieveSecurity.CheckSecurityPermission2(GroupBox_ProcesaIncentivos_tp_Procesamiento.Name)
            ''xtp_CentralProcesamientoInformacion | Cargas Masivas
            GroupBox_CargasMasivas_tp_Procesamiento.Visible = oRetrieveSecurity.CheckSecurityPermission2(GroupBox_CargasMasivas_tp_Procesamiento.Name)

            'xtp_FiltrosGeneralesCubosInformacion
            xtp_FiltrosGeneralesCubosInformacion.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_FiltrosGeneralesCubosInformacion.Name)

            'VENTAS Y ROTACION
            tp_VentaRotacion_Historica.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(tp_VentaRotacion_Historica.Name)

            ''tp_VentaRotacion_Historica
            xtp_partHist_rot.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_partHist_rot.Name)
            ' Each historical sub-page (rotation, sales, plan) has its own check, assigned
            ' independently of the result for tp_VentaRotacion_Historica.
            xtp_partHist_Ventas.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_partHist_Ventas.Name)
            xtp_partHist_plan.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_partHist_plan.Name)

            'DDD
            tp_DDD.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(tp_DDD.Name)

            ''tp_DDD
            xtp_analisisSegmentosDDD.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_analisisSegmentosDDD.Name)
            ' The DDD sub-pages follow the same one-check-per-page rule. Nothing here ties their
            ' result to the value given to tp_DDD.
            xtp_PresentacionesxSegmentoDDD.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_PresentacionesxSegmentoDDD.Name)
            xtp_PresentacionesDDD.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_PresentacionesDDD.Name)

            'RX
            tp_RX.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(tp_RX.Name)
            ''tp_RX
            xtp_dataAnalisisRX.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_dataAnalisisRX.Name)
            ' Together with xtp_dataAnalisisRX, five RX pages are checked one by one, each against
            ' its own Name.
            xtp_ProductividadRecetaria.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_ProductividadRecetaria.Name)
            xtp_MetasProductividad.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_MetasProductividad.Name)
            xtp_PresentacionesxSegmentoRX.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_PresentacionesxSegmentoRX.Name)
            xtp_PresentacionesRX.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_PresentacionesRX.Name)

            'INCENTIVOS
            tp_Incentivos.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(tp_Incentivos.Name)

            ''tp_Incentivos
            xtp_ConfiguracionParametrosIncentivos.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_ConfiguracionParametrosIncentivos.Name)
            xtp_RangosPagos.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_RangosPagos.Name)

            'PLANNING
            tp_Planning.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(tp_Planning.Name)

            ''tp_Planning
            xtp_CalculaHistorialDistribucion.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_CalculaHistorialDistribucion.Name)
            ' Each planning distribution page is a separate call, so a user may, for example, see
            ' the generation page but not the summary page.
            xtp_GeneraDistribucion.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_GeneraDistribucion.Name)
            xtp_ResumenDistribucion.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_ResumenDistribucion.Name)

            'SP DPTO TECNICO
            xtp_AplicacionDistribucionMetTarget.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_AplicacionDistribucionMetTarget.Name)
            xtp_AplicacionDistribucionMetPlan.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_AplicacionDistribucionMetPlan.Name)

            'Reportes
            tp_Reportes.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(tp_Reportes.Name)

            ''tp_Reportes
            xtp_ReportesyAlertas.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_ReportesyAlertas.Name)

            'Configuracion Sistema
            tp_ConfiguracionSistema.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(tp_ConfiguracionSistema.Name)
            ''tp_ConfiguracionSistema
            xtp_conf_st_empleados.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_conf_st_empleados.Name)
            ' Together with xtp_conf_st_empleados, ten configuration pages are checked, each by
            ' its own Name, down to xtp_conf_Seguridad.
            xtp_conf_st_Lineas.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_conf_st_Lineas.Name)
            xtp_conf_st_Segmentos.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_conf_st_Segmentos.Name)
            xtp_conf_st_Items.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_conf_st_Items.Name)
            xtp_conf_st_Poblaciones.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_conf_st_Poblaciones.Name)
            xtp_conf_st_Clientes.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_conf_st_Clientes.Name)
            xtp_conf_st_ItemDistr.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_conf_st_ItemDistr.Name)
            xtp_conf_st_PoblacDistr.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_conf_st_PoblacDistr.Name)
            xtp_conf_ConfParametros.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_conf_ConfParametros.Name)
            xtp_conf_Seguridad.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_conf_Seguridad.Name)

            'Botones de Procesamiento Ventas y Rotacion Historicas
            btnProcesarRotacion.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnProcesarRotacion.Name)

            '############################################################################################################
            btnAdminFVentas.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnAdminFVentas.Name)
            ' Buttons are disabled rather than hidden, so a user without the permission still sees
            ' them but cannot press them.
            btnAdminPoblacxRepresentantes.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnAdminPoblacxRepresentantes.Name)
            btnAdminPlanes.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnAdminPlanes.Name)
            '############################################################################################################

            btnReDistribuirVentas.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnReDistribuirVentas.Name)

            'Botones de Procesamiento de infroamcion Central (Cargas Masivas, ddd, rx e integral)
            btnCargasMasivas.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnCargasMasivas.Name)
            btnProcesaInformacionDDD.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnProcesaInformacionDDD.Name)
            btnProcesaInformacionRX.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnProcesaInformacionRX.Name)
            btnValidacionintegral.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnValidacionintegral.Name)
            btnProcesaIncentivos.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnProcesaIncentivos.Name)

            'Botones del Menu Programar Tareas
            btnBricksxrep.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnBricksxrep.Name)

            'Botones del Menu Sincronizar Tareas
            xtp_partPlanVentasRotacion.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_partPlanVentasRotacion.Name)
            ' Although listed under a menu-buttons heading, these two controls are tab pages, so
            ' they get PageVisible like the other pages.
            xtp_PanelMedico.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_PanelMedico.Name)

            'Botones de Procesamiento de infroamcion de Rotaciones, DDD y Rx
            ''Calcular Rotaciones
            GroupBoxProcesamientoRotacion.Visible = oRetrieveSecurity.CheckSecurityPermission2(GroupBoxProcesamientoRotacion.Name)
            ' These two buttons are checked independently of GroupBoxProcesamientoRotacion. The
            ' value set on the group box does not change their Enabled result.
            btnAdministrarPlanesapoyo.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnAdministrarPlanesapoyo.Name)
            btnAdministrarPesosPorcentuales.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnAdministrarPesosPorcentuales.Name)

            'GroupBoxRedistribucionRotacion
            GroupBoxRedistribucionRotacion.Visible = oRetrieveSecurity.CheckSecurityPermission2(GroupBoxRedistribucionRotacion.Name)
            '##############################################################################
            '##############################################################################
            'GroupBoxValidacionIntegralInformacion
            GroupBoxValidacionIntegralInformacion.Visible = oRetrieveSecurity.CheckSecurityPermission2(GroupBoxValidacionIntegralInformacion.Name)
            '##############################################################################
            '##############################################################################
            btnGrabarColaboradores.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarColaboradores.Name)
            ' Each save button on the configuration and security pages has its own permission, so
            ' a page can be visible while its save button is disabled.
            btnGrabarLineas.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarLineas.Name)
            btnGrabarSegmentos.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarSegmentos.Name)
            btnGrabarPresentacionesItems.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarPresentacionesItems.Name)
            btnGrabarPoblaciones.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarPoblaciones.Name)
            btnGrabarClientesDistribuidores.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarClientesDistribuidores.Name)
            btnGrabarItemsxDistribuidor.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarItemsxDistribuidor.Name)
            btnGrabarPoblacionesxDistribuidor.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarPoblacionesxDistribuidor.Name)
            btnGrabarParametrosGeneralesSistema.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarParametrosGeneralesSistema.Name)
            btnGrabarSeguridad_Usuarios.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarSeguridad_Usuarios.Name)
            btnGrabarSeguridad_OpcionesxGrupo.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarSeguridad_OpcionesxGrupo.Name)
            btnGrabarSeguridad_Grupos.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarSeguridad_Grupos.Name)
            btnGrabarSeguridad_UsuariosxGrupo.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarSeguridad_UsuariosxGrupo.Name)

            btnGrabarPresentacionesDDD.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarPresentacionesDDD.Name)
            btnGrabarPresentacionesxSegmentoDDD.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarPresentacionesxSegmentoDDD.Name)

            btnGrabarCampanasProductividad.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarCampanasProductividad.Name)
            btnGrabarMedicosxCampanasProductividad.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarMedicosxCampanasProductividad.Name)
            btnGrabarTrazadoMetasProductividadRecetaria.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarTrazadoMetasProductividadRecetaria.Name)
            btnGrabarPresentacionesRX.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarPresentacionesRX.Name)
            btnGrabarPresentacionesxSegmentoRX.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarPresentacionesxSegmentoRX.Name)

            btnGrabarPanelMedico.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarPanelMedico.Name)

            btnGrabarVersionPagosIncentivos.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarVersionPagosIncentivos.Name)
            btnGrabarTablasPagosIncentivos.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarTablasPagosIncentivos.Name)

            ' For the model 2 and model 3 incentive tables, the save button and its page are
            ' checked separately. A page can therefore be visible with a disabled save button, or
            ' the reverse.
            btnGrabarConfiguracionTablasCalculoModelo2_Incentivos.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarConfiguracionTablasCalculoModelo2_Incentivos.Name)
            xtp_ConfiguracionTablasCalculoModelo2_Incentivos.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_ConfiguracionTablasCalculoModelo2_Incentivos.Name)

            btnGrabarConfiguracionTablasCalculoModelo3_Incentivos.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarConfiguracionTablasCalculoModelo3_Incentivos.Name)
            xtp_ConfiguracionTablasCalculoModelo3_Incentivos.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_ConfiguracionTablasCalculoModelo3_Incentivos.Name)

            btnGrabarSP_DistribuirPresupuesto.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabarSP_DistribuirPresupuesto.Name)

            ' Group boxes use Visible, so a denied group box disappears together with all the
            ' controls inside it.
            GroupBoxDistribucionPlan_CargarPlanNoDistribuido.Visible = oRetrieveSecurity.CheckSecurityPermission2(GroupBoxDistribucionPlan_CargarPlanNoDistribuido.Name)
            GroupBoxDistribucionPlan_MetodosProyeccion.Visible = oRetrieveSecurity.CheckSecurityPermission2(GroupBoxDistribucionPlan_MetodosProyeccion.Name)
            btnProcesaResultadosDefinitivosDistribucionaPlan.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnProcesaResultadosDefinitivosDistribucionaPlan.Name)
            btnActualizacionCodigosItems.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnActualizacionCodigosItems.Name)
            xtp_conf_st_BloquesTerritoriales.PageVisible = oRetrieveSecurity.CheckSecurityPermission2(xtp_conf_st_BloquesTerritoriales.Name)
        Catch ex As Exception
            ' Any exception stops the remaining assignments, so every control after the failing
            ' line keeps its earlier state. The error is shown as an alert in Me.Container with a
            ' fixed Spanish text rather than the exception's own message.
            despliegaAlertaP360(Me.Container, My.Resources.mensaje_errorEjecucionProceso, "Error en la habilitación y deshabilitación de las opciones por empresa",
                                   String.Empty, My.Resources.error_icon32)
        End Try
    End Sub
End Class
