' Runs the form's batch processes (sell-out rotation, market sales, RX, commissions and
' incentives, integral validation) from version choices made in combo boxes, along with a few
' selection-change, grid and print handlers. Each process handler first checks the
' OperadorGeneralSistemaFunc permission. It then reads the combo texts, splits them at the first
' hyphen into the parts its DB_ routine expects, and calls that routine behind a wait form.
' Success ends in a success alert; a BusinessP360Exception shows its own message, and any other
' exception is shown through LeeExcepcion. Every handler that has a Finally block calls
' cerrarP360WaitForm there, so the wait form is closed on each exit path, including Exit Sub.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPivotGrid
Imports Newtonsoft.Json
Imports Seguridad

Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Footer text for the medical-file pivot print. It is only written by the footer handler,
    ''' right before being passed to CreaPiepaginaReportePivots, so it always holds the last footer
    ''' built.
    ''' </summary>
    Dim v_MensajeReporte As String
    ''' <summary>
    ''' Header title for the same print. It is rebuilt on every CreateMarginalHeaderArea call from
    ''' the current medical-file year, month and implementation laboratory.
    ''' </summary>
    Dim v_TituloReporte As String

    ''' <summary>
    ''' Runs the sell-out rotation calculation from four selections: data version, sales-force visit
    ''' regions version, competitive segments version and exclusion plan. Data is only processed
    ''' when ValidaIncercionFacVentas returns True for that year and month. When it returns False,
    ''' this handler ends without processing and without an alert of its own.
    ''' </summary>
    Private Sub btnProcesarRotacion_Click(sender As Object, e As EventArgs) Handles btnProcesarRotacion.Click

        Try
            ' The same permission key guards every handler in this file that checks one. On
            ' denial, the Else branch shows the no-permission alert and nothing else runs.
            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then
                Me.Focus()
                Dim v_mesDataRotacion As String
                Dim v_anioDataRotacion As Integer

                Dim v_mesSegmentosCompetitivosFuerzaVentas As String
                Dim v_anioSegmentosCompetitivosFuerzaVentas As String

                Dim v_mesRegionesVisita As String
                Dim v_anioRegionesVisita As String

                Dim v_versionPlanExclusionSellOut As String
                Dim v_PlanExclusionSellOut As ListadeItems

                Dim v_isIncersionCorrecta As Boolean = False

                ' The exclusion plan is sent as the ID of the ListadeItems at the selected index,
                ' converted to string, not as the combo's display text.
                v_versionPlanExclusionSellOut = CType(cmbVersionPlanesExclusion_SellOut.Items.Item(cmbVersionPlanesExclusion_SellOut.SelectedIndex), ListadeItems).ID.ToString

                ' Exit Sub below still passes through the Finally block, so cerrarP360WaitForm is
                ' called even though this handler has not opened the wait form yet.
                If (String.IsNullOrEmpty(cmbVersionData_SellOut.Text) Or String.IsNullOrEmpty(cmbVersionRegionesVisitaFuerzaVentas_SellOut.Text) Or String.IsNullOrEmpty(cmbVersionSegmentosCompetitivosFuerzaVentas_SellOut.Text) Or String.IsNullOrEmpty(cmbVersionPlanesExclusion_SellOut.Text)) Then

                    despliegaAlertaP360(Me, My.Resources.mensaje_errorEjecucionProceso, My.Resources.mensaje_seleccionarDatosEjecucionProceso, String.Empty, My.Resources.warning_icon32)
                    Exit Sub

                End If

                ' Text is split at the first hyphen: the part before it is the month and the part
                ' after it is the year, e.g. '03-2024' gives month '03' and year '2024'. Without a
                ' hyphen, IndexOf returns -1 and Substring(0, -1) throws, which lands in the
                ' generic Catch.
                Dim v_anioDataSellOut As String = cmbVersionData_SellOut.Text.Substring(cmbVersionData_SellOut.Text.IndexOf("-") + 1)
                Dim v_mesDataSellOut As String = cmbVersionData_SellOut.Text.Substring(0, cmbVersionData_SellOut.Text.IndexOf("-"))

                v_isIncersionCorrecta = ValidaIncercionFacVentas(v_anioDataSellOut, v_mesDataSellOut)

                If (v_isIncersionCorrecta) Then

                    abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                    ' The same split is done again for the processing call, this time converting
                    ' the year to Integer. A non-numeric year throws here and is reported through
                    ' LeeExcepcion.
                    v_anioDataRotacion = CType(cmbVersionData_SellOut.Text.Substring(cmbVersionData_SellOut.Text.IndexOf("-") + 1), Integer)
                    v_mesDataRotacion = cmbVersionData_SellOut.Text.Substring(0, cmbVersionData_SellOut.Text.IndexOf("-"))

                    ' The visit regions and competitive segments versions use the same layout
                    ' (month before the hyphen, year after) and are passed on as strings.
                    v_anioRegionesVisita = cmbVersionRegionesVisitaFuerzaVentas_SellOut.Text.Substring(cmbVersionRegionesVisitaFuerzaVentas_SellOut.Text.IndexOf("-") + 1)
                    v_mesRegionesVisita = cmbVersionRegionesVisitaFuerzaVentas_SellOut.Text.Substring(0, cmbVersionRegionesVisitaFuerzaVentas_SellOut.Text.IndexOf("-"))

                    v_anioSegmentosCompetitivosFuerzaVentas = cmbVersionSegmentosCompetitivosFuerzaVentas_SellOut.Text.Substring(cmbVersionSegmentosCompetitivosFuerzaVentas_SellOut.Text.IndexOf("-") + 1)
                    v_mesSegmentosCompetitivosFuerzaVentas = cmbVersionSegmentosCompetitivosFuerzaVentas_SellOut.Text.Substring(0, cmbVersionSegmentosCompetitivosFuerzaVentas_SellOut.Text.IndexOf("-"))

                    ' Argument order: data year and month, exclusion plan ID, then regions year
                    ' and month, then segments year and month.
                    DB_ProcesaInformacionSellOut(v_anioDataRotacion, v_mesDataRotacion, v_versionPlanExclusionSellOut, v_anioRegionesVisita, v_mesRegionesVisita, v_anioSegmentosCompetitivosFuerzaVentas, v_mesSegmentosCompetitivosFuerzaVentas)

                    ' The method name is appended with no separator, so month '03' is logged as
                    ' '...v_mesDataRotacion=03btnProcesarRotacion_Click'.
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de cálculo de rotación: v_anioDataRotacion=" & v_anioDataRotacion.ToString & ", v_mesDataRotacion=" & v_mesDataRotacion & System.Reflection.MethodInfo.GetCurrentMethod.Name)

                    ' The wait form is closed here, closed again just before the success alert,
                    ' and once more in Finally.
                    cerrarP360WaitForm()

                    btnProcesarRotacion.Enabled = True

                    Me.Focus()
                    cerrarP360WaitForm()
                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, My.Resources.mensaje_procesamientoCorrectoInformacion, String.Empty, "Informacion")

                End If

            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If

        Catch ex As BusinessP360Exception
            ' This clause must stay above the general Exception clause. VB tests Catch clauses in
            ' order, and the general one would otherwise take the exception and show LeeExcepcion
            ' text instead of errorP360Mensaje.
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()

        End Try
    End Sub

    ''' <summary>
    ''' When the market data version changes, the segments and territorial-block combos are reset to
    ''' the collaborator's current versions held in the global variables. The data combo is set back
    ''' to the normal component colour.
    ''' </summary>
    Private Sub cmbVersionData_Mercado_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbVersionData_Mercado.SelectedIndexChanged

        Try
            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                cmbVersionSegmentos_Mercado.Text = vg_segmentos_competitivos_version_vigente_por_colaborador
                cmbVersionBloquesTerritoriales_Mercado.Text = vg_bricks_version_vigente_por_colaborador
                cmbVersionData_Mercado.BackColor = estableceColorComponenteNormal()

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
    ''' Runs the market sales (DDD) calculation. The wait form opens before the empty-field check,
    ''' so the Exit Sub path relies on the Finally block to close it.
    ''' </summary>
    Private Sub btnProcesaInformacionDDD_Click(sender As Object, e As EventArgs) Handles btnProcesaInformacionDDD.Click
        Try
            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then
                abrirP360WaitForm("Procesando información Mercado de Ventas ...")

                Dim v_iposicionGuion As Integer = 0
                Dim v_anio_proceso_ddd As String
                Dim v_mes_proceso_ddd As String
                Dim v_version_segmento_dddImplementacion As String
                Dim v_anio_segmento_dddImplementacion As String
                Dim v_version_bloque_dddImplementacion As String
                Dim v_anio_bloque_dddImplementacion As String
                Dim v_id_laboratorioImplementacion As String

                If String.IsNullOrEmpty(cmbVersionData_Mercado.Text) Or
                   String.IsNullOrEmpty(cmbVersionSegmentos_Mercado.Text) Or
                   String.IsNullOrEmpty(cmbVersionBloquesTerritoriales_Mercado.Text) Then

                    despliegaAlertaP360(Me, My.Resources.mensaje_errorEjecucionProceso, My.Resources.mensaje_seleccionarDatosEjecucionProceso, String.Empty, My.Resources.warning_icon32)
                    Exit Sub

                End If

                Me.Focus()

                ' Data version layout: the month comes before the first hyphen and the year after
                ' it.
                v_iposicionGuion = cmbVersionData_Mercado.Text.IndexOf("-")
                v_mes_proceso_ddd = cmbVersionData_Mercado.Text.Substring(0, v_iposicionGuion)
                v_anio_proceso_ddd = cmbVersionData_Mercado.Text.Substring(v_iposicionGuion + 1)


                ' The segments version is split the other way round. The part before the hyphen
                ' goes to the year argument and the remainder to the version, e.g. '2024-2' gives
                ' year '2024' and version '2'.
                v_iposicionGuion = cmbVersionSegmentos_Mercado.Text.IndexOf("-")
                v_anio_segmento_dddImplementacion = cmbVersionSegmentos_Mercado.Text.Substring(0, v_iposicionGuion)
                v_version_segmento_dddImplementacion = cmbVersionSegmentos_Mercado.Text.Substring(v_iposicionGuion + 1)

                ' For territorial blocks, the part before the hyphen is passed as the laboratory
                ' id and the remainder as the block version. Substring after the first hyphen
                ' keeps any later hyphens, so 'a-b-c' gives 'b-c'.
                v_iposicionGuion = cmbVersionBloquesTerritoriales_Mercado.Text.IndexOf("-")
                v_id_laboratorioImplementacion = cmbVersionBloquesTerritoriales_Mercado.Text.Substring(0, v_iposicionGuion)
                v_version_bloque_dddImplementacion = cmbVersionBloquesTerritoriales_Mercado.Text.Substring(v_iposicionGuion + 1)

                ' Arguments go in the order the routine takes them: year, month, segment version,
                ' segment year, block version, laboratory id. Here the version comes before the
                ' year, unlike the order in which the combo text is split.
                DB_SP_ProcesarInformacionAuditVTA(v_anio_proceso_ddd,
                                                  v_mes_proceso_ddd,
                                                  v_version_segmento_dddImplementacion,
                                                  v_anio_segmento_dddImplementacion,
                                                  v_version_bloque_dddImplementacion,
                                                  v_id_laboratorioImplementacion)

                registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de calculo mercado de ventas(DDD): v_anio_data_proceso=" & v_anio_proceso_ddd & ", v_mes_data_proceso=" & v_mes_proceso_ddd & System.Reflection.MethodBase.GetCurrentMethod().Name)

                cerrarP360WaitForm()

                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, My.Resources.mensaje_procesamientoCorrectoInformacion, String.Empty, "Informacion")

            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Runs the RX audit calculation. Only the data version and the medical-file version are
    ''' mandatory; an empty segments version is allowed and is filled from the data version.
    ''' </summary>
    Private Sub btnProcesaInformacionRX_Click(sender As Object, e As EventArgs) Handles btnProcesaInformacionRX.Click

        Try
            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then

                Dim v_iposicionGuion As Integer = 0
                Dim v_anio_proceso_ddd As String
                Dim v_mes_proceso_ddd As String
                Dim v_version_segmentos_ddd_dftImplementacion As String
                Dim v_anio_segmentos_ddd_dftImplementacion As String
                Dim v_version_ficheromedico_Implementacion As Integer
                Dim v_fichero_medico As ListadeItems

                ' An empty "presentations by segment" version shows the alert and the RX run then
                ' uses the data date instead.
                If String.IsNullOrEmpty(cmbVersionSegmentos_RX.Text) Then
                    ' This alert comes before the mandatory check. If both segments and data are
                    ' empty, the user sees this alert first and then the selection alert.
                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Datos Incompletos. Se tomará la fecha: " & cmbVersionData_RX.Text & " como fecha de 'Versión presentaciones x segmento'", String.Empty, "Alerta")
                End If

                If String.IsNullOrEmpty(cmbVersionData_RX.Text) Or
                   String.IsNullOrEmpty(cmbVersionFicheroMedico_RX.Text) Then
                    despliegaAlertaP360(Me, My.Resources.mensaje_errorEjecucionProceso, My.Resources.mensaje_seleccionarDatosEjecucionProceso, String.Empty, My.Resources.warning_icon32)
                    Exit Sub
                End If

                ' Unlike the market handler, this one opens the wait form only after validation
                ' has passed.
                abrirP360WaitForm("Procesando información RX  ...")

                Me.Focus()

                v_iposicionGuion = cmbVersionData_RX.Text.IndexOf("-")
                v_mes_proceso_ddd = cmbVersionData_RX.Text.Substring(0, v_iposicionGuion)
                v_anio_proceso_ddd = cmbVersionData_RX.Text.Substring(v_iposicionGuion + 1)

                If Not String.IsNullOrEmpty(cmbVersionSegmentos_RX.Text) Then
                    v_iposicionGuion = cmbVersionSegmentos_RX.Text.IndexOf("-")
                    v_anio_segmentos_ddd_dftImplementacion = cmbVersionSegmentos_RX.Text.Substring(0, v_iposicionGuion)
                    v_version_segmentos_ddd_dftImplementacion = cmbVersionSegmentos_RX.Text.Substring(v_iposicionGuion + 1)
                Else
                    ' The fallback keeps positions. The data text's second part (year) fills the
                    ' slot the segments text's second part would fill (version), and its first
                    ' part (month) fills the first-part slot (year), e.g. '03-2024' gives version
                    ' '2024' and year '03'.
                    v_version_segmentos_ddd_dftImplementacion = v_anio_proceso_ddd
                    v_anio_segmentos_ddd_dftImplementacion = v_mes_proceso_ddd
                End If

                ' The medical file is sent as the Integer ID of the selected ListadeItems, not its
                ' display text. The assignment from SelectedItem relies on implicit conversion
                ' from Object.
                v_fichero_medico = cmbVersionFicheroMedico_RX.SelectedItem
                v_version_ficheromedico_Implementacion = v_fichero_medico.ID

                DB_SP_ProcesarInformacionAuditRX(v_anio_proceso_ddd,
                                                 v_mes_proceso_ddd,
                                                 v_version_segmentos_ddd_dftImplementacion,
                                                 v_anio_segmentos_ddd_dftImplementacion,
                                                 v_version_ficheromedico_Implementacion)

                cerrarP360WaitForm()

                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, My.Resources.mensaje_procesamientoCorrectoInformacion, String.Empty, "Informacion")


            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If

        Catch ex As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Runs the central commissions and incentives process for the chosen data month, commission
    ''' model, exclusion plan and process type, passing vg_usuario as the user.
    ''' </summary>
    Private Sub btnProcesaIncentivos_Click(sender As Object, e As EventArgs) Handles btnProcesaIncentivos.Click
        Try
            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then


                Dim v_iposicionGuion As Integer = 0
                Dim v_anio_proceso_comisiones As String
                Dim v_mes_proceso_comisiones As String
                Dim v_bd_modelo_comisiones As Integer
                Dim v_bd_plan_exclusion_comisiones As Integer
                Dim v_tipo_proceso_modelo_comisiones As String

                If String.IsNullOrEmpty(cmbVersionData_Comisiones.Text) Or
                   String.IsNullOrEmpty(cmbVersionPlanesExclusion_Comisiones.Text) Or
                   String.IsNullOrEmpty(cmbVersionModelo_Comisiones.Text) Or
                   String.IsNullOrEmpty(cmbTipoProcesoModelo_Comisiones.Text) Then

                    despliegaAlertaP360(Me, My.Resources.mensaje_errorEjecucionProceso, My.Resources.mensaje_seleccionarDatosEjecucionProceso, String.Empty, My.Resources.warning_icon32)
                    Exit Sub

                End If

                abrirP360WaitForm("Procesando información cálculo comisiones e incentivos  ...")

                Me.Focus()

                ' Same data-version split as the other processes: month before the first hyphen,
                ' year after it.
                v_iposicionGuion = cmbVersionData_Comisiones.Text.IndexOf("-")
                v_mes_proceso_comisiones = cmbVersionData_Comisiones.Text.Substring(0, v_iposicionGuion)
                v_anio_proceso_comisiones = cmbVersionData_Comisiones.Text.Substring(v_iposicionGuion + 1)

                ' The model and the exclusion plan are sent as ListadeItems IDs, while the process
                ' type is sent as the item's Value converted to string.
                v_bd_modelo_comisiones = CType(cmbVersionModelo_Comisiones.Items.Item(cmbVersionModelo_Comisiones.SelectedIndex), ListadeItems).ID

                v_bd_plan_exclusion_comisiones = CType(cmbVersionPlanesExclusion_Comisiones.Items.Item(cmbVersionPlanesExclusion_Comisiones.SelectedIndex), ListadeItems).ID

                v_tipo_proceso_modelo_comisiones = CType(cmbTipoProcesoModelo_Comisiones.Items.Item(cmbTipoProcesoModelo_Comisiones.SelectedIndex), ListadeItems).Value.ToString

                DB_EjecutaProcesoCentralComisionesEIncentivos(v_anio_proceso_comisiones,
                                                               v_mes_proceso_comisiones,
                                                               vg_usuario,
                                                               v_bd_modelo_comisiones,
                                                               v_tipo_proceso_modelo_comisiones,
                                                               v_bd_plan_exclusion_comisiones)

                cerrarP360WaitForm()

                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, My.Resources.mensaje_procesamientoCorrectoInformacion, String.Empty, "Informacion")

            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Gathers the integral consistency data and opens the results form. The wait form opens before
    ''' the permission check, so it stays up on the denied path until the close after the If.
    ''' </summary>
    Private Sub btnValidacionintegral_Click(sender As Object, e As EventArgs) Handles btnValidacionintegral.Click
        Dim v_resultadoExtraccionInfo As Integer
        Dim v_sincronizar, v_version_validacion_integral As Integer

        Try

            ' This default of 1 is replaced inside the permission branch, where the checkbox
            ' decides: checked sends 1 and unchecked sends 0, since the two branches cover both
            ' values.
            v_sincronizar = 1

            abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacionValidacion)

            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then

                Dim mensaje As String = Nothing

                'Sincronizar en SQL
                If (chk_sincronizacion.Checked = True) Then
                    v_sincronizar = 1
                ElseIf (chk_sincronizacion.Checked = False) Then
                    v_sincronizar = 0
                End If

                ' The sync flag is passed with the label VALIDACION_INTEGRAL_P360. The results
                ' form is then opened with Show on its default instance, which is non-modal, so
                ' this handler returns while the form stays open.
                v_resultadoExtraccionInfo = DB_ValidaConsistenciaIntegralInformacion(v_sincronizar, "VALIDACION_INTEGRAL_P360")

                frmValidaConsistenciaIntegralInformacion.Show()

            Else

                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If

            cerrarP360WaitForm()

        Catch ex As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            ' This clause uses the validation error title and does not close the wait form itself;
            ' the Finally block does.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Same reset as for the market data combo, but for sell-out: the segments and visit-regions
    ''' combos take the collaborator's current versions. Here the colour is restored before the wait
    ''' form opens.
    ''' </summary>
    Private Sub cmbVersionData_SellOut_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbVersionData_SellOut.SelectedIndexChanged
        Try
            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then

                cmbVersionData_SellOut.BackColor = estableceColorComponenteNormal()
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                cmbVersionSegmentosCompetitivosFuerzaVentas_SellOut.Text = vg_segmentos_competitivos_version_vigente_por_colaborador
                cmbVersionRegionesVisitaFuerzaVentas_SellOut.Text = vg_regiones_visita_version_vigente_por_colaborador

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
    ''' Builds the title with the year before the month, e.g. year '2024' and month '03' give
    ''' '&lt;title&gt; Versión: 2024/03 - &lt;laboratory&gt;', and hands it to
    ''' CreaCabeceraReportePivots for this print area.
    ''' </summary>
    Private Sub PrintableComponentLinkGridControl_FicheroPanelMedico_CreateMarginalHeaderArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLinkGridControl_FicheroPanelMedico.CreateMarginalHeaderArea
        v_TituloReporte = My.Resources.recurso_titulo_Pivot_FicheroMedico & " Versión: " & v_anioFicheroMedico & "/" & v_mesFicheroMedico & " - " & vg_laboratorio_implementacion
        CreaCabeceraReportePivots(v_TituloReporte, e)
    End Sub

    ''' <summary>
    ''' The footer joins the same pivot title, the implementation laboratory and a resource string,
    ''' separated by ' - '.
    ''' </summary>
    Private Sub PrintableComponentLinkGridControl_FicheroPanelMedico_CreateReportFooterArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLinkGridControl_FicheroPanelMedico.CreateReportFooterArea
        v_MensajeReporte = My.Resources.recurso_titulo_Pivot_FicheroMedico & " - " & vg_laboratorio_implementacion & " - " & My.Resources.recurso_Galteria_paginaWebGalteria
        CreaPiepaginaReportePivots(v_MensajeReporte, e)
    End Sub


    ''' <summary>
    ''' Every change of the commission data version resets the process-type combo text to "P" and
    ''' restores the normal colour, so any earlier process-type choice is overwritten.
    ''' </summary>
    Private Sub cmbVersionData_Comisiones_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbVersionData_Comisiones.SelectedIndexChanged
        Try
            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then

                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                cmbTipoProcesoModelo_Comisiones.Text = "P"
                cmbVersionData_Comisiones.BackColor = estableceColorComponenteNormal()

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
    ''' Stamps each new row of the competitive segments grid with the current user in the "usuario"
    ''' column. The column is looked up on the sender view but set through
    ''' GridViewSegmentosCompetitivos. These are the same object, since this handler is bound only
    ''' to that view's InitNewRow.
    ''' </summary>
    Private Sub GridViewSegmentosCompetitivos_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GridViewSegmentosCompetitivos.InitNewRow
        Try
            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then

                abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)

                Dim view As GridView = CType(sender, GridView)
                GridViewSegmentosCompetitivos.SetRowCellValue(e.RowHandle, view.Columns("usuario"), vg_usuario)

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

End Class
