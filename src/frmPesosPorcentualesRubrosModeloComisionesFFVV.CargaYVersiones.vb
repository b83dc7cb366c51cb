' Manages the form where users pick a month-year version of per-collaborator, per-segment
' percentage weights for sales-force commissions. From that form they view its rows, duplicate it
' to another month and year, validate or synchronize it, make it the current version and print the
' pivot. Choosing a version in the combo splits its text into the shared fields
' v_mesPesosComisionesSegmentosxColaborador and v_anioPesosComisionesSegmentosxColaborador. The
' copy, activation, refresh and sync handlers then read those fields, so they act on whatever
' version was last parsed. Rows reach the grid only through the table-adapter fills in the two
' preparaInformacion overloads. Most handlers follow one pattern: open the wait form, call a
' database routine, reload, close the wait form, and report errors (BusinessP360Exception through
' errorP360Mensaje, others through LeeExcepcion).
Imports DevExpress.Utils.Base
Imports DevExpress.XtraEditors.WizardControl
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraExport.Xls
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraSpreadsheet.Import.Xls
Imports DevExpress.XtraWizard
Imports DevExpress.XtraReports.UI

Imports Seguridad.RetrieveSecurity

Partial Public Class frmPesosPorcentualesRubrosModeloComisionesFFVV
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Loads the segment and collaborator lookups and the version list, but this handler loads no
    ''' weight rows itself; rows come from the combo selection. The Finally closes the wait form on
    ''' every exit path.
    ''' </summary>
    Private Sub frmPesosRubrosModeloComisionesFFVV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            oRedimensionarP360.FindAllControls(Me)

            registraLogConeccionyAccion(vg_usuario, "Ingresó a interface de: configuración pesos porcentuales comisiones fuerza de ventas")

            ' The global current version is kept in month-hyphen-year form, as rebuilt in
            ' btnActualizarParametro_Click.
            lblAnioMesVigente.Text = "Versión vigente: " + vg_pesos_rubros_comisiones_version_vigente_por_segmento_por_colaborador

            V_SEGMENTOSXLINEATableAdapter.Fill(Me.DS_V_SEGMENTOSXLINEA.V_SEGMENTOSXLINEA)
            V_COLABORADORTableAdapter.Fill(Me.DS_v_colaborador.V_COLABORADOR)

            ' The checkbox starts unchecked and is later passed to
            ' verificaVersionVigenteenCheckBox, together with the selected and current versions,
            ' each time data is loaded.
            CheckBoxVigente.Checked = False

            refrescaDatosVersiones()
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
    ''' Refills the version combo from the weights table, for example after a duplication adds a new
    ''' month-year. Any failure is rethrown as a plain Exception wrapping the original, so a
    ''' caller's BusinessP360Exception catch never sees it and its general catch handles it instead.
    ''' </summary>
    Public Sub refrescaDatosVersiones()
        Try
            LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(cmbVersionPesosRubrosComisionesFFVV, "incentivosModAcr.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO")

        Catch ex As Exception
            Throw New Exception(My.Resources.mensaje_alertaEjecucionProceso, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Makes the selected version the current one. Both fields must be non-empty; Or evaluates both
    ''' checks, which is harmless because IsNullOrEmpty accepts Nothing.
    ''' </summary>
    Private Sub btnActualizarParametro_Click(sender As Object, e As EventArgs) Handles btnActualizarParametro.Click
        Try

            If Not (String.IsNullOrEmpty(v_anioPesosComisionesSegmentosxColaborador) Or String.IsNullOrEmpty(v_mesPesosComisionesSegmentosxColaborador)) Then

                Dim response As Integer = MsgBox("La versión vigente de: " + "pesos porcentuales comisiones fuerza de ventas" + ", es: " + vg_pesos_rubros_comisiones_version_vigente_por_segmento_por_colaborador + ". Desea establecer como vigente a la versión " + v_mesPesosComisionesSegmentosxColaborador + "-" + v_anioPesosComisionesSegmentosxColaborador + " ?", MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                ' Answering No does nothing: no log entry and no update.
                If (response = vbYes) Then
                    abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                    ' The log entry is written before the parameters change, so it is recorded
                    ' even if an update below throws.
                    registraLogConeccionyAccion(vg_usuario, "Seteó la versión de " + "pesos porcentuales comisiones fuerza de ventas" + ", a: " + v_mesPesosComisionesSegmentosxColaborador + "-" + v_anioPesosComisionesSegmentosxColaborador + ". Siendo anteriormente vigente la version: " + vg_pesos_rubros_comisiones_version_vigente_por_segmento_por_colaborador)

                    ' realiza actualizacion del parametro de sistema
                    DB_ActualizaValorParametro("ANIO_PESOS_TABLA_COMISIONES_VIGENTE", v_anioPesosComisionesSegmentosxColaborador)
                    DB_ActualizaValorParametro("MES_PESOS_TABLA_COMISIONES_VIGENTE", v_mesPesosComisionesSegmentosxColaborador)
                    ' Both parameters are read back from the database, so the global value and
                    ' label come from what was stored rather than from the local fields.
                    ' Dictionary.Item throws if either key is absent from the returned dictionary.
                    Dim listaParametros As Dictionary(Of String, String) = Module_CapaAccesoDatos.getParametrosSistemaDB(New String() {"MES_PESOS_TABLA_COMISIONES_VIGENTE", "ANIO_PESOS_TABLA_COMISIONES_VIGENTE"})

                    ' Built as month, hyphen, year, the same order as the combo text and as the
                    ' string preparaInformacion passes to verificaVersionVigenteenCheckBox.
                    vg_pesos_rubros_comisiones_version_vigente_por_segmento_por_colaborador = listaParametros.Item("MES_PESOS_TABLA_COMISIONES_VIGENTE") + "-" + listaParametros.Item("ANIO_PESOS_TABLA_COMISIONES_VIGENTE")
                    lblAnioMesVigente.Text = "Versión vigente: " + vg_pesos_rubros_comisiones_version_vigente_por_segmento_por_colaborador
                    cerrarP360WaitForm()
                    despliegaAlertaP360(Me, My.Resources.mensaje_procesamientoCorrecto, "Se ha actualizado satisfactoriamente la versión pesos porcentuales comisiones fuerza de ventas", String.Empty, My.Resources.info_icon32)

                Else

                End If

            Else
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "No es posibe efectuar configuración, seleccione una fecha válida", String.Empty, "Informacion")

            End If
        Catch ex As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            ' Exceptions other than the business type are shown here with their full message.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Runs when a version is picked. The combo text is split at its first hyphen: the part before
    ''' it becomes the month, the part after it the year. For example, a 10-character text with the
    ''' hyphen at index 5 gives a month of characters 0–4 and a year of characters 6–9. With no
    ''' hyphen (IndexOf returns -1) or a leading one (index 0), the fields keep their previous
    ''' values. Errors are shown here and absorbed, not rethrown.
    ''' </summary>
    Private Sub preparaInformacion()
        Try

            Dim indexGuion As Integer = cmbVersionPesosRubrosComisionesFFVV.Text.IndexOf("-")
            If indexGuion > 0 Then
                v_mesPesosComisionesSegmentosxColaborador = cmbVersionPesosRubrosComisionesFFVV.Text.Substring(0, indexGuion)
                v_anioPesosComisionesSegmentosxColaborador = cmbVersionPesosRubrosComisionesFFVV.Text.Substring(indexGuion + 1)
            End If

            ' Unlike the overload taking a mode, this fill has no empty-field guard. If the year
            ' is empty or not numeric, CType throws and the catch reports it, leaving the copy
            ' group and checkbox as they were.
            T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTOTableAdapter.Fill(Me.DS_pesos_relativos_incentivos_colaboradorxsegmento.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO, CType(v_anioPesosComisionesSegmentosxColaborador, Integer), v_mesPesosComisionesSegmentosxColaborador)


            ' The copy controls are shown only after the fill succeeds, since a failed fill jumps
            ' straight to the catch.
            grpCopiar.Visible = True

            verificaVersionVigenteenCheckBox(CheckBoxVigente, v_mesPesosComisionesSegmentosxColaborador + "-" + v_anioPesosComisionesSegmentosxColaborador, vg_pesos_rubros_comisiones_version_vigente_por_segmento_por_colaborador)
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Duplicates the selected version into the month from cmbMesDes and the year from cmbAnioDes.
    ''' </summary>
    Private Sub btnCopiar_Click(sender As Object, e As EventArgs) Handles btnCopiar.Click
        Try

            If (String.IsNullOrEmpty(v_anioPesosComisionesSegmentosxColaborador) Or String.IsNullOrEmpty(v_mesPesosComisionesSegmentosxColaborador)) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Debe Seleccionar una version válida de pesos porcentuales comisiones fuerza de ventas.", String.Empty, "Alerta")
                Exit Sub
            End If

            ' The month is compared case-insensitively and the year exactly; only a target
            ' identical to the source is refused here.
            If (v_anioPesosComisionesSegmentosxColaborador.Equals(cmbAnioDes.Text) And v_mesPesosComisionesSegmentosxColaborador.ToUpper.Equals(cmbMesDes.Text.ToUpper)) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Para poder duplicar, seleccione un mes y año distintos al del origen de copia.", String.Empty, "Alerta")
                Exit Sub
            End If

            ' YesNoCancel: both No and Cancel simply leave without changes.
            Dim response As Integer = MsgBox("Con esta acción va a duplicar la estructura de pesos porcentuales comisiones fuerza de ventas de " + cmbVersionPesosRubrosComisionesFFVV.Text + ", para el mes: " + cmbMesDes.Text + " del año: " + cmbAnioDes.Text, MsgBoxStyle.YesNoCancel, "Duplicación de versión.")
            If (response = vbYes) Then

                abrirP360WaitForm("Duplicando Plan pesos porcentuales comisiones fuerza de ventas...")

                ' Bulk copy mode is switched on only around the duplication. The inner Finally
                ' switches it off even if the duplication or the combo reload throws, and the
                ' exception then continues to the outer catches.
                DB_HabilitamodoCopiaBulk_PobRep()
                Try
                    ' Arguments go in this order: source year, source month, target year, target
                    ' month.
                    DB_DuplicaVersionPesosModeloComisionesFV(v_anioPesosComisionesSegmentosxColaborador, v_mesPesosComisionesSegmentosxColaborador, cmbAnioDes.Text, cmbMesDes.Text)
                    refrescaDatosVersiones()
                Finally
                    DB_DesHabilitamodoCopiaBulk_PobRep()
                End Try

                ' The log entry is written only after a successful duplication, with source and
                ' target shown as year-month.
                registraLogConeccionyAccion(vg_usuario, "Duplicó información de: " + "pesos porcentuales comisiones fuerza de ventas" + ". Desde la version: " + v_anioPesosComisionesSegmentosxColaborador + "-" + v_mesPesosComisionesSegmentosxColaborador + ", hacia la version: " + cmbAnioDes.Text + "-" + cmbMesDes.Text + ". Siendo vigente la version: " + vg_pesos_rubros_comisiones_version_vigente_por_segmento_por_colaborador)

                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, "Copia Finalizada. La copia ha sido efectuada satisfactoriamente, si desea puede trabajar con esa nueva versión.", String.Empty, "Informacion")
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
    ''' After preparaInformacion() runs, the label and info alert are always shown, because that
    ''' method reports and swallows its own errors. After a failure, the label shows whatever month
    ''' and year the fields still held.
    ''' </summary>
    Private Sub cmbVersionSegmentosCompetitivosFuerzaVentas_SellOut_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbVersionPesosRubrosComisionesFFVV.SelectedIndexChanged
        Try


            Dim resultado_sentenciaVerificacionPedidosSeg As String = String.Empty

            preparaInformacion()

            resultado_sentenciaVerificacionPedidosSeg = "Usted está trabajando con la versión de '" + "pesos porcentuales comisiones fuerza de ventas" + "': " + v_mesPesosComisionesSegmentosxColaborador + "-" + v_anioPesosComisionesSegmentosxColaborador

            lblAnioMesSeleccionados.Text = resultado_sentenciaVerificacionPedidosSeg

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, resultado_sentenciaVerificacionPedidosSeg, String.Empty, "Informacion")

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' With the problem filter checked, this runs the "solovalida" routine for the selected version
    ''' and then shows only rows whose validation flag is 0. Otherwise it shows all rows. The ElseIf
    ''' Not Checked branch behaves the same as a plain Else.
    ''' </summary>
    Private Sub btnRefreshPesosPorcentuales_Click(sender As Object, e As EventArgs) Handles btnRefreshPesosPorcentuales.Click
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            If chk_RegistrosProblemasValidacion.Checked Then
                DB_ValidaoSincronizaInformacionPesosPorcentualesIncentivos("solovalida", v_anioPesosComisionesSegmentosxColaborador, v_mesPesosComisionesSegmentosxColaborador)
                preparaInformacion("novalidados")
            ElseIf Not chk_RegistrosProblemasValidacion.Checked Then
                preparaInformacion("todos")
            End If
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, My.Resources.mensaje_procesamientoCorrectoInformacion, String.Empty, "Informacion")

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

    Private Sub preparaInformacion(datos As String)
        Try

            Dim indexGuion As Integer = cmbVersionPesosRubrosComisionesFFVV.Text.IndexOf("-")
            If indexGuion > 0 Then
                v_mesPesosComisionesSegmentosxColaborador = cmbVersionPesosRubrosComisionesFFVV.Text.Substring(0, indexGuion)
                v_anioPesosComisionesSegmentosxColaborador = cmbVersionPesosRubrosComisionesFFVV.Text.Substring(indexGuion + 1)
            End If


            ' Segment and collaborator lookups are refilled on every call, not only when the form
            ' loads.
            V_SEGMENTOSXLINEATableAdapter.Fill(Me.DS_V_SEGMENTOSXLINEA.V_SEGMENTOSXLINEA)
            V_COLABORADORTableAdapter.Fill(Me.DS_v_colaborador.V_COLABORADOR)

            If (datos = "todos") Then

                ' The fill is skipped when the year or month is empty, so no conversion error
                ' arises in that case.
                If Not (String.IsNullOrEmpty(v_anioPesosComisionesSegmentosxColaborador) Or String.IsNullOrEmpty(v_mesPesosComisionesSegmentosxColaborador)) Then

                    T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTOTableAdapter.Fill(Me.DS_pesos_relativos_incentivos_colaboradorxsegmento.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO, CType(v_anioPesosComisionesSegmentosxColaborador, Integer), v_mesPesosComisionesSegmentosxColaborador)
                End If

            ElseIf (datos = "novalidados") Then

                If Not (String.IsNullOrEmpty(v_anioPesosComisionesSegmentosxColaborador) Or String.IsNullOrEmpty(v_mesPesosComisionesSegmentosxColaborador)) Then

                    ' The 0 is the validation-flag value passed to FillByValidacion for the
                    ' "novalidados" mode.
                    T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTOTableAdapter.FillByValidacion(Me.DS_pesos_relativos_incentivos_colaboradorxsegmento.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTO, 0, CType(v_anioPesosComisionesSegmentosxColaborador, Integer), v_mesPesosComisionesSegmentosxColaborador)
                End If

            End If

            verificaVersionVigenteenCheckBox(CheckBoxVigente, v_mesPesosComisionesSegmentosxColaborador + "-" + v_anioPesosComisionesSegmentosxColaborador, vg_pesos_rubros_comisiones_version_vigente_por_segmento_por_colaborador)

        Catch ex As Exception
            Throw New Exception(My.Resources.mensaje_alertaEjecucionProceso, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Requires the "OperadorGeneralSistemaFunc" permission. Without it the click does nothing and
    ''' shows no message, unlike the print handler. The confirmation quotes the global
    ''' segments-by-collaborator version as the basis for the sync.
    ''' </summary>
    Private Sub btnValidacionDistribucionPorcentual_Click(sender As Object, e As EventArgs) Handles btnValidacionDistribucionPorcentual.Click
        Try

            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then

                Dim response As Integer = MsgBox("Esta acción realizará el proceso de sincronización de la información de 'pesos de comisiones' asignados a la fuerza de ventas. Se basará en la versión vigente 'segmentos x representantes': " + vg_segmentos_competitivos_version_vigente_por_colaborador + ". Además establecerá sus respectivos pesos porcentuales para " + v_mesPesosComisionesSegmentosxColaborador + " del " + v_anioPesosComisionesSegmentosxColaborador + ", desea proceder?", MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                If (response = vbYes) Then
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó proceso automático de sincronización: " + "pesos porcentuales comisiones fuerza de ventas" + ", para la version: " + v_mesPesosComisionesSegmentosxColaborador + " del " + v_anioPesosComisionesSegmentosxColaborador + ". Siendo vigente la version: " + vg_pesos_rubros_comisiones_version_vigente_por_segmento_por_colaborador)

                    chk_RegistrosProblemasValidacion.Checked = False

                    abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                    ' Uses the "validaysincroniza" mode, as opposed to the "solovalida" mode used
                    ' by the refresh button; the reload afterwards always covers all rows.
                    DB_ValidaoSincronizaInformacionPesosPorcentualesIncentivos("validaysincroniza", v_anioPesosComisionesSegmentosxColaborador, v_mesPesosComisionesSegmentosxColaborador)

                    preparaInformacion("todos")
                    Focus()
                    cerrarP360WaitForm()

                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, My.Resources.mensaje_procesamientoCorrectoInformacion, String.Empty, "Informacion")
                End If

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
    ''' Wired to CheckedChanged, so it runs on every toggle of the button, both on and off. Without
    ''' the permission, a message is shown instead. CreateDocument must build the document before
    ''' ShowPreview can display it.
    ''' </summary>
    Private Sub btnImprimeInformacionPesosComisiones_CheckedChanged(sender As Object, e As EventArgs) Handles btnImprimeInformacionPesosComisiones.CheckedChanged
        Try
            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                registraLogConeccionyAccion(vg_usuario, "Impresión cubo o dashboard: Configuración pesos porcentuales comisiones fuerza de ventas")

                PrintableComponentLinkPivotGridControlPesosRubrosModeloComisiones.CreateDocument()

                PrintableComponentLinkPivotGridControlPesosRubrosModeloComisiones.ShowPreview()


                cerrarP360WaitForm()

            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), "", "Alerta")
            End If

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Raised while the print link builds the page footer. The text joins the pivot title resource,
    ''' vg_laboratorio_implementacion and a second resource with " - ", is stored in
    ''' v_MensajeReporte, and is passed with the area arguments to CreaPiepaginaReportePivots.
    ''' </summary>
    Private Sub PrintableComponentLinkPivotGridControlPesosRubrosModeloComisiones_CreateMarginalFooterArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLinkPivotGridControlPesosRubrosModeloComisiones.CreateMarginalFooterArea

        v_MensajeReporte = My.Resources.recurso_titulo_Pivot_AjustesPesosComisiones + " - " + vg_laboratorio_implementacion + " - " + My.Resources.recurso_Galteria_paginaWebGalteria
        CreaPiepaginaReportePivots(v_MensajeReporte, e)
    End Sub
End Class
