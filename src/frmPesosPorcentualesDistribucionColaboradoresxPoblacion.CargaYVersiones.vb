' Lets the user pick a month-year version of the percentage weights that split the sales plan
' across representatives, populations and segments, shows that version's rows in a pivot grid, and
' runs database operations on it: validation, synchronization, recalculation from support
' segments, and marking it as the current version. preparaInformacion splits the version combo's
' text at the hyphen into v_mesSegmentosxColaboradorxPoblacion and
' v_anioSegmentosxColaboradorxPoblacion. Every handler then passes those two variables to the
' database routines and calls preparaInformacion again afterwards to reload the grid. Long
' operations are wrapped in the wait form and closed again in Finally. A BusinessP360Exception
' shows its own errorP360Mensaje; any other exception is formatted through LeeExcepcion.
Partial Public Class frmPesosPorcentualesDistribucionColaboradoresxPoblacion
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' On load, shows the three current-version labels from global values, enables two buttons by
    ''' permission and loads data. The grid is loaded before the version combo is filled, so this
    ''' first load uses whatever version values the variables already hold, and the percentage table
    ''' is filled only if both are non-empty.
    ''' </summary>
    Private Sub frmPorcentajesDistribucionColaboradoresxPoblacion_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Call oRedimensionarP360.FindAllControls(Me)
            registraLogConeccionyAccion(vg_usuario, "Ingresó a interface de: configuración pesos porcentuales poblaciones, representantes y segmentos competitivos")
            lblAnioMesVigente.Text = "Versión vigente: " + vg_pesos_porcentuales_segmentos_version_vigente_por_poblacion_por_colaborador
            lblAnioMesPoblxColabVigente.Text = "Versión vigente poblaciones x representantes: " + vg_regiones_visita_version_vigente_por_colaborador
            lblAnioMesSegsxColabVigente.Text = "Versión vigente segmentos x representantes: " + vg_segmentos_competitivos_version_vigente_por_colaborador

            ' The permission key is the button's own Name, so renaming either control in the
            ' designer changes which permission is checked.
            Me.btnGrabapesosporcentualesLineasApoyo.Enabled = oRetrieveSecurity.CheckSecurityPermission2(Me.btnGrabapesosporcentualesLineasApoyo.Name)
            Me.btnValidacionDistribucionPorcentual.Enabled = oRetrieveSecurity.CheckSecurityPermission2(Me.btnValidacionDistribucionPorcentual.Name)
            preparaInformacion("todos")
            ' Filling the combo comes last. Choosing an entry later runs
            ' cmbVersionPesosPorcentualesRedistribucion_SelectedIndexChanged, which reloads the
            ' grid for that version.
            refrescaDatosVersiones()

        Catch ex1 As BusinessP360Exception
            cerrarP360WaitForm()
            ' A business exception already carries a message meant for the user, so it is shown as
            ' is. Other exceptions go through LeeExcepcion in the next Catch.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex1.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' With the problem-records box checked, runs the database validation in "solovalida" mode for
    ''' the selected version and tour type, then reloads only the rows that are not validated. With
    ''' it unchecked, only reloads every row of the version. No permission is checked here.
    ''' </summary>
    Private Sub btnRefreshPesosPorcentuales_Click(sender As Object, e As EventArgs) Handles btnRefreshPesosPorcentuales.Click
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
            If Me.chk_RegistrosProblemasValidacion.Checked = True Then
                ' Validation runs before the filtered reload, so the grid is read only after this
                ' validation pass has finished.
                DB_ValidaoSincronizaInformacionPesosPorcentualesPlanVentaFFVV("solovalida", Me.TipoGiraSegmentosApoyo.Text, v_anioSegmentosxColaboradorxPoblacion, v_mesSegmentosxColaboradorxPoblacion)
                preparaInformacion("novalidados")
            ElseIf Me.chk_RegistrosProblemasValidacion.Checked = False Then
                preparaInformacion("todos")
            End If
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, My.Resources.mensaje_procesamientoCorrectoInformacion, String.Empty, "Informacion")
        Catch ex1 As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex1.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Needs the OperadorGeneralSistemaFunc permission. Without it the click does nothing and shows
    ''' no message. The confirmation text names the current populations-by-representative and
    ''' segments-by-representative versions the sync is based on, plus the month and year that will
    ''' receive the weights. On Yes, it runs "validaysincroniza" with the selected tour type and
    ''' reloads all rows.
    ''' </summary>
    Private Sub btnValidacionDistribucionPorcentual_Click(sender As Object, e As EventArgs) Handles btnValidacionDistribucionPorcentual.Click
        Dim vl_result As Integer

        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                vl_result = (MsgBox("Esta acción realizará el proceso de sincronización de la información de 'pesos de poblaciones y Segmentos(productos)' asignados a la fuerza de ventas. Se basará en la versión vigente 'poblaciones x representantes': " & vg_regiones_visita_version_vigente_por_colaborador & " y en la versión vigente 'segmentos x representantes': " & vg_segmentos_competitivos_version_vigente_por_colaborador & ". Además establecerá sus respectivos pesos porcentuales para " & v_mesSegmentosxColaboradorxPoblacion & " del " & v_anioSegmentosxColaboradorxPoblacion & ", desea proceder?", vbYesNo, My.Resources.mensaje_grabarInformacion))

                If vl_result = vbYes Then

                    registraLogConeccionyAccion(vg_usuario, "Ejecutó proceso automático de sincronización: pesos porcentuales poblaciones, representantes y segmentos competitivos, para la version: " + v_mesSegmentosxColaboradorxPoblacion + " del " + v_anioSegmentosxColaboradorxPoblacion + "(" + TipoGiraSegmentosApoyo.Text + "). Siendo vigente la version: " + vg_pesos_porcentuales_segmentos_version_vigente_por_poblacion_por_colaborador)
                    Me.chk_RegistrosProblemasValidacion.Checked = False
                    abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                    DB_ValidaoSincronizaInformacionPesosPorcentualesPlanVentaFFVV("validaysincroniza", Me.TipoGiraSegmentosApoyo.Text, v_anioSegmentosxColaboradorxPoblacion, v_mesSegmentosxColaboradorxPoblacion)
                    preparaInformacion("todos")
                    Me.Focus()
                    cerrarP360WaitForm()
                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, My.Resources.mensaje_procesamientoCorrectoInformacion, String.Empty, "Informacion")
                End If
            End If

        Catch ex1 As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex1.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Updates the explanatory label for the tour type. This same text is what the validation calls
    ''' send to the database as the tour type. Any value other than "GIRA" or "SEDE" gets the "SEDE
    ''' y GIRA" description, including an empty selection.
    ''' </summary>
    Private Sub TipoGiraSegmentosApoyo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TipoGiraSegmentosApoyo.SelectedIndexChanged
        Try
            If Me.TipoGiraSegmentosApoyo.Text = "GIRA" Then
                Me.LabelControl_descripcionApoyo.Text = "Colaboradores de los segmentos de apoyo, brindarán apoyo SOLO en las poblaciones de GIRA"
            ElseIf Me.TipoGiraSegmentosApoyo.Text = "SEDE" Then
                Me.LabelControl_descripcionApoyo.Text = "Colaboradores de los segmentos de apoyo, brindarán apoyo SOLO en las poblaciones de SEDE"
            ElseIf Me.TipoGiraSegmentosApoyo.Text = "SEDE Y GIRA" Then
                Me.LabelControl_descripcionApoyo.Text = "Colaboradores de los segmentos de apoyo, brindarán apoyo en las poblaciones de SEDE y GIRA"
            Else
                Me.LabelControl_descripcionApoyo.Text = "Colaboradores de los segmentos de apoyo, brindarán apoyo en las poblaciones de SEDE y GIRA"
            End If
        Catch ex As Exception
            ' The exception is wrapped and rethrown, and this handler has no caller of its own
            ' here that shows it to the user.
            Throw New Exception(My.Resources.mensaje_alertaEjecucionProceso, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Recalculates the weights of the selected version from the support segments, after
    ''' confirmation and only with the OperadorGeneralSistemaFunc permission. Without that
    ''' permission an alert is shown. ToggleSwitchUniversoApoyo picks which rows are included,
    ''' ToggleSwitchForzarApoyo100 becomes a 0/1 flag, and the grid is reloaded with all rows
    ''' afterwards.
    ''' </summary>
    Private Sub btnActualizacionPesosyPorcentajesDistribucionRepsxPoblacion_Click(sender As Object, e As EventArgs) Handles btnActualizacionPesosyPorcentajesDistribucionRepsxPoblacion.Click
        Dim vl_result As Integer
        ' Both toggle branches below set this again. The starting value matches the toggle-off
        ' case.
        Dim vl_universoApoyoCalculo As String = "SOLO INCONSISTENCIAS"

        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                vl_result = (MsgBox("Esta acción realizará automáticamente el proceso de actualización de la información de pesos basado en el peso de los SEGMENTOS DE APOYO, podrian perderse los cambios manuales ajustados realizados previamente. Desea proceder?", vbYesNo, My.Resources.mensaje_grabarInformacion))
                If vl_result = vbYes Then
                    registraLogConeccionyAccion(vg_usuario,
                                                "Ejecutó proceso de aplicación automática de pesos porcentuales poblaciones, representantes y segmentos competitivos" +
                                                v_mesSegmentosxColaboradorxPoblacion + "-" + v_anioSegmentosxColaboradorxPoblacion + ". Siendo anteriormente vigente la version: " + vg_pesos_porcentuales_segmentos_version_vigente_por_poblacion_por_colaborador)
                    Me.chk_RegistrosProblemasValidacion.Checked = False
                    abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                    If Me.ToggleSwitchUniversoApoyo.EditValue = True Then
                        vl_universoApoyoCalculo = "TODOS"
                    Else
                        vl_universoApoyoCalculo = "SOLO INCONSISTENCIAS"
                    End If
                    ' Convert.ToInt32 turns the Checked Boolean into 1 for True and 0 for False.
                    ' That is the form in which the force-to-100 option reaches the database
                    ' routine.
                    DB_ActualizaPorcentajesSegmentosApoyoDistribucionRepsXPoblacion(v_anioSegmentosxColaboradorxPoblacion, v_mesSegmentosxColaboradorxPoblacion,
                                                                                    Convert.ToInt32(Me.ToggleSwitchForzarApoyo100.Checked), vl_universoApoyoCalculo)
                    preparaInformacion("todos")
                    Me.Focus()
                    cerrarP360WaitForm()
                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, My.Resources.mensaje_procesamientoCorrectoInformacion, String.Empty, "Informacion")
                End If
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex1 As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex1.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' This runs on every change of the check state, both checking and unchecking, so each toggle
    ''' builds and previews the pivot report again. It needs the OperadorGeneralSistemaFunc
    ''' permission.
    ''' </summary>
    Private Sub btnImprimeVentas_CheckedChanged(sender As Object, e As EventArgs) Handles btnImprimeInformacionPesosSP_DistribuirPresupuestoyVenta.CheckedChanged
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                registraLogConeccionyAccion(vg_usuario, "Impresión cubo o dashboard: Configuración pesos porcentuales poblaciones, representantes y segmentos competitivos")
                ' CreateDocument builds the printable pages, which raises the marginal header and
                ' footer events below, before ShowPreview displays them. Reversing these two calls
                ' would preview a document that has not been built.
                Me.PrintableComponentLinkPivotGridConfiguracionPorcentajesPesosRepsPoblSegmentos.CreateDocument()
                Me.PrintableComponentLinkPivotGridConfiguracionPorcentajesPesosRepsPoblSegmentos.ShowPreview()
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub PrintableComponentLinkPivotGridConfiguracionPorcentajesPesosRepsPoblSegmentos_CreateMarginalHeaderArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLinkPivotGridConfiguracionPorcentajesPesosRepsPoblSegmentos.CreateMarginalHeaderArea
        ' The title shows the version as year/month, the reverse of the month-year order used in
        ' the labels and the current-version parameter.
        v_TituloReporte = My.Resources.recurso_titulo_Pivot_AjustesPesosApmSegPobl + " Versión: " + v_anioSegmentosxColaboradorxPoblacion + "/" + v_mesSegmentosxColaboradorxPoblacion + " - " + vg_laboratorio_implementacion
        CreaCabeceraReportePivots(v_TituloReporte, e)
    End Sub

    Private Sub PrintableComponentLinkPivotGridConfiguracionPorcentajesPesosRepsPoblSegmentos_CreateMarginalFooterArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLinkPivotGridConfiguracionPorcentajesPesosRepsPoblSegmentos.CreateMarginalFooterArea
        v_MensajeReporte = (My.Resources.recurso_mensaje_Pivot_AjustesPesosApmSegPobl + " - " + vg_laboratorio_implementacion + " - " + My.Resources.recurso_Galteria_paginaWebGalteria)
        CreaPiepaginaReportePivots(v_MensajeReporte, e)
    End Sub

    Private Sub preparaInformacion(datos As String)
        Dim lint_iguion As Integer

        Try
            lint_iguion = Me.cmbVersionPesosPorcentualesRedistribucion.Text.IndexOf("-")
            ' Text with no hyphen (IndexOf = -1) or with a hyphen at index 0 leaves both variables
            ' at their previous values. For a hyphen at index 2, characters 0–1 become the month
            ' and everything from index 3 on becomes the year.
            If lint_iguion > 0 Then
                v_mesSegmentosxColaboradorxPoblacion = Me.cmbVersionPesosPorcentualesRedistribucion.Text.Substring(0, lint_iguion)
                v_anioSegmentosxColaboradorxPoblacion = Me.cmbVersionPesosPorcentualesRedistribucion.Text.Substring(lint_iguion + 1)
            End If
            ' The five lookup tables are refilled on every call, whatever the mode.
            Me.T_LINEASTableAdapter.Fill(Me.DS_lineas_ADM.T_LINEAS)
            Me.V_INTERFASE_POBLACIONTableAdapter.Fill(Me.PoblacionDataSet.V_INTERFASE_POBLACION)
            Me.V_INTERFASE_COLABORADORTableAdapter.Fill(Me.DS_V_INTERFASE_COLABORADOR.V_INTERFASE_COLABORADOR)
            Me.V_COLABORADORTableAdapter.Fill(Me.DS_v_colaborador.V_COLABORADOR)
            Me.V_SEGMENTOSXLINEATableAdapter.Fill(Me.DS_V_SEGMENTOSXLINEA.V_SEGMENTOSXLINEA)
            If datos = "todos" Then
                ' The year goes through CInt, so a year part that is not numeric raises an
                ' exception here, which the Catch wraps. An empty month or year skips the fill and
                ' leaves the previous rows in the grid.
                If Not (String.IsNullOrEmpty(v_anioSegmentosxColaboradorxPoblacion) Or String.IsNullOrEmpty(v_mesSegmentosxColaboradorxPoblacion)) Then
                    Me.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONTableAdapter.Fill(Me.DS_t_porcentajesdistribucion_repsxpoblacion.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION, CInt(v_anioSegmentosxColaboradorxPoblacion), v_mesSegmentosxColaboradorxPoblacion)
                End If
            ElseIf datos = "novalidados" Then
                If Not (String.IsNullOrEmpty(v_anioSegmentosxColaboradorxPoblacion) Or String.IsNullOrEmpty(v_mesSegmentosxColaboradorxPoblacion)) Then
                    ' The first argument, 0, is the validation value this mode filters on. Year
                    ' and month follow it, as in the full fill.
                    Me.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONTableAdapter.FillByValidacion(Me.DS_t_porcentajesdistribucion_repsxpoblacion.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION,
                                                                                             New Nullable(Of Integer)(0), CInt(v_anioSegmentosxColaboradorxPoblacion), v_mesSegmentosxColaboradorxPoblacion)
                End If
            End If
            ' Compares the loaded "month-year" with the global current version to check or clear
            ' CheckBoxVigente. This runs even when the parse above did not change the variables.
            verificaVersionVigenteenCheckBox(CheckBoxVigente, v_mesSegmentosxColaboradorxPoblacion + "-" + v_anioSegmentosxColaboradorxPoblacion, vg_pesos_porcentuales_segmentos_version_vigente_por_poblacion_por_colaborador)
        Catch ex As Exception
            Throw New Exception(My.Resources.mensaje_alertaEjecucionProceso, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the version combo with the versions found for the table
    ''' T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION. Errors are wrapped in the same way as in
    ''' preparaInformacion.
    ''' </summary>
    Public Sub refrescaDatosVersiones()
        Try
            LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(cmbVersionPesosPorcentualesRedistribucion, "T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION")
        Catch ex As Exception
            Throw New Exception(My.Resources.mensaje_alertaEjecucionProceso, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Choosing a version shows the copy, support-tour sync and support-segment group boxes, loads
    ''' all rows of that version, and both shows the "month-year" being worked on in a label and
    ''' announces it.
    ''' </summary>
    Private Sub cmbVersionPesosPorcentualesRedistribucion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbVersionPesosPorcentualesRedistribucion.SelectedIndexChanged
        Dim lstr_descripcionvalores As String = String.Empty

        Try
            Me.GroupBoxCopiaVersion.Visible = True
            Me.GroupBoxSincronizacionPesosApoyoGira.Visible = True
            Me.GroupBoxSegmentosApoyo.Visible = True
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
            preparaInformacion("todos")
            lstr_descripcionvalores = "Usted está trabajando con la versión de 'Pesos porcentuales': " + (v_mesSegmentosxColaboradorxPoblacion + "-" + v_anioSegmentosxColaboradorxPoblacion)
            Me.lblAnioMesSeleccionados.Text = lstr_descripcionvalores
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, lstr_descripcionvalores, String.Empty, "Informacion")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Marks the selected version as current. It only requires both month and year to be non-empty;
    ''' there is no permission check. Year and month are written as two separate parameters. Both
    ''' are then read back from the database to rebuild the global "month-year" string and the
    ''' label, so the screen shows what was actually stored rather than what was sent.
    ''' </summary>
    Private Sub btnActualizarParametro_Click(sender As Object, e As EventArgs) Handles btnActualizarParametro.Click
        Dim vl_result As Integer

        Try
            If Not (String.IsNullOrEmpty(v_anioSegmentosxColaboradorxPoblacion) Or String.IsNullOrEmpty(v_mesSegmentosxColaboradorxPoblacion)) Then

                vl_result = (MsgBox("La versión vigente de los pesos porcentuales para redistribuir la venta es " + vg_pesos_porcentuales_segmentos_version_vigente_por_poblacion_por_colaborador + ". Desea establecer como vigente a la versión " + v_mesSegmentosxColaboradorxPoblacion + "-" + v_anioSegmentosxColaboradorxPoblacion + " ?", vbYesNo, My.Resources.mensaje_grabarInformacion))
                If vl_result = vbYes Then
                    abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                    registraLogConeccionyAccion(vg_usuario, "Seteó la versión de pesos porcentuales poblaciones, representantes y segmentos competitivos, a: " + v_mesSegmentosxColaboradorxPoblacion + "-" + v_anioSegmentosxColaboradorxPoblacion + ". Siendo anteriormente vigente la version: " + vg_pesos_porcentuales_segmentos_version_vigente_por_poblacion_por_colaborador)
                    ' The year is written before the month. If the month write fails after this
                    ' one succeeds, the stored parameters hold the new year with the old month.
                    DB_ActualizaValorParametro("ANIO_PESOS_REDISTRIBUCION_PLAN_VIGENTE", v_anioSegmentosxColaboradorxPoblacion)
                    DB_ActualizaValorParametro("MES_PESOS_REDISTRIBUCION_PLAN_VIGENTE", v_mesSegmentosxColaboradorxPoblacion)
                    Dim arrParamSist As Dictionary(Of String, String) = getParametrosSistemaDB({"MES_PESOS_REDISTRIBUCION_PLAN_VIGENTE", "ANIO_PESOS_REDISTRIBUCION_PLAN_VIGENTE"})
                    vg_pesos_porcentuales_segmentos_version_vigente_por_poblacion_por_colaborador = arrParamSist.Item("MES_PESOS_REDISTRIBUCION_PLAN_VIGENTE") + "-" + arrParamSist.Item("ANIO_PESOS_REDISTRIBUCION_PLAN_VIGENTE")
                    lblAnioMesVigente.Text = "Versión vigente: " + vg_pesos_porcentuales_segmentos_version_vigente_por_poblacion_por_colaborador
                    cerrarP360WaitForm()
                    despliegaAlertaP360(Me, My.Resources.mensaje_procesamientoCorrecto, "Se ha actualizado satisfactoriamente la versión vigente de segmentos competitivos", String.Empty, My.Resources.info_icon32)
                End If
            Else
                ' With no parsed version there is nothing to mark as current, so the user is told
                ' to pick a valid date instead.
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "No es posibe efectuar configuración, seleccione una fecha válida", String.Empty, "Informacion")
            End If
        Catch ex1 As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex1.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

End Class
