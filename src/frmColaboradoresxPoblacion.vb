' Lets a user pick a version (a month and a year) of the visit-zone assignments of collaborators
' to populations. The user can view and edit those rows in a grid, save them, copy a version to
' another month and year, and make a version the current one. The chosen version is kept in two
' string fields, set either by the Show overload or by parsing the version combo in
' preparaInformacion. The copy, make-current, collaborator filter, new-row defaults and report
' header all read those fields, and copy and make-current refuse to run while either one is empty.
' Choosing a collaborator narrows the grid and looks up the supervisor used as the default for new
' rows. Editing actions are gated by permission checks, and saving also by a day-of-month limit.
Imports DevExpress.XtraGrid.Views.Grid
Imports Seguridad

Public Class frmColaboradoresxPoblacion

    ''' <summary>
    ''' Footer text and title, rebuilt from resources and the current version each time the print
    ''' link asks for its marginal areas.
    ''' </summary>
    Dim v_MensajeReporte As String
    Dim v_TituloReporte As String

    ''' <summary>
    ''' Year and month of the version being worked on, kept as strings; both stay empty until Show
    ''' or preparaInformacion sets them.
    ''' </summary>
    Dim v_anioPoblacionesxColaborador As String = String.Empty
    Dim v_mesPoblacionesxColaborador As String = String.Empty
    ''' <summary>
    ''' Supervisor code of the last collaborator picked; InitNewRow treats the starting value 9999
    ''' as not looked up yet and queries the supervisor itself.
    ''' </summary>
    Dim v_codSupervisor As Int64 = 9999
    Dim v_supervisor As String = String.Empty

    ''' <summary>
    ''' Records the form's controls at the start of cargainicialformulario and rescales them on
    ''' every Resize.
    ''' </summary>
    Dim oRedimensionarP360 As New Module_ClasesP360.RedimensionarP360

    ''' <summary>
    ''' Load errors are shown to the user instead of propagating, so the form still opens with
    ''' whatever was filled before the failure.
    ''' </summary>
    Private Sub frmColaboradoresxPoblacion_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try

            cargainicialformulario()

        Catch ex As System.Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Opens the form already pointing at one version: the grid is filled for the given year and
    ''' month, and the version fields are set from them, so later actions work on that version
    ''' without using the combo. The integer year is stored as its text, which btnCopiar_Click later
    ''' compares as a string against the destination year combo.
    ''' </summary>
    Public Overloads Sub Show(ByVal p_anioVersion As Integer, ByVal p_mesVersion As String)
        Try
            cargainicialformulario()

            T_POBLACIONXREPRESXVISITATableAdapter.FillBy_versionPlan(DS_PoblacionxRepresentantes.T_POBLACIONXREPRESXVISITA, p_anioVersion, p_mesVersion)
            v_anioPoblacionesxColaborador = CStr(p_anioVersion)
            v_mesPoblacionesxColaborador = p_mesVersion

            ' DoEvents processes pending window messages so the form is drawn before Show returns.
            MyBase.Show()
            Application.DoEvents()


        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Shared setup run on Load and by Show. It fills the province, population, supervisor and
    ''' collaborator lists, enables saving only when the user has permission for that button,
    ''' unchecks the current-version box, highlights the version combo as the next step and reloads
    ''' the version list. Any failure, including one wrapped by refrescaDatosVersiones, is reported
    ''' here rather than rethrown.
    ''' </summary>
    Sub cargainicialformulario()
        Try
            oRedimensionarP360.FindAllControls(Me)

            registraLogConeccionyAccion(vg_usuario, "Ingresó a interface de: configuración Zonas de Visita de la Fuerza de Ventas")
            lblAnioMesVigente.Text = "Versión vigente: " & vg_regiones_visita_version_vigente_por_colaborador

            ' The same view is filled into two datasets, so the province list and the population
            ' list each bind to their own copy.
            V_INTERFASE_POBLACIONTableAdapter1.Fill(DistinctProvinciasDataSet.V_INTERFASE_POBLACION)
            V_INTERFASE_POBLACIONTableAdapter.Fill(PoblacionDataSet.V_INTERFASE_POBLACION)

            V_INTERFASE_COLABORADORTableAdapterSupervisor.Fill(DS_INTERFASE_COLABORADOR_SUPERVISOR.V_INTERFASE_COLABORADOR)
            V_INTERFASE_COLABORADORTableAdapterColaborador.Fill(DS_V_INTERFASE_COLABORADOR.V_INTERFASE_COLABORADOR)

            ' The save button's own Name is the key looked up in the permission store.
            bnGrabarPoblacionesxColaborador.Enabled = oRetrieveSecurity.CheckSecurityPermission2(bnGrabarPoblacionesxColaborador.Name)

            CheckBoxVigente.Checked = False
            cmbVersionRegionesVisita.BackColor = estableceFocoComponenteCallToActionP360()

            refrescaDatosVersiones()

        Catch ex As System.Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Console trace of a row change, printing the action and the value of the row's first column.
    ''' </summary>
    Private Sub Row_Changed(sender As Object, e As DataRowChangeEventArgs)
        System.Console.WriteLine("Row Changed " & e.Action.ToString & vbTab & e.Row.ItemArray(0).ToString)
    End Sub

    ''' <summary>
    ''' Dumps every table of a dataset to the console, one line per row with each column value
    ''' preceded by a tab; errors go to the usual alert.
    ''' </summary>
    Private Sub PrintValues(ByVal dataSet As DataSet, ByVal label As String)
        Try
            System.Console.WriteLine(label & ControlChars.Cr)
            For Each table As DataTable In dataSet.Tables
                Console.WriteLine("TableName: " & table.TableName)
                For Each row As DataRow In table.Rows
                    For Each col As DataColumn In table.Columns
                        System.Console.Write(ControlChars.Tab & " " & row(col).ToString())
                    Next
                    System.Console.WriteLine()
                Next
            Next
        Catch ex As System.Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Copies the selected source version to the month and year in the destination combos. The
    ''' checks run in order: confirmation, then a source version must exist, then the destination
    ''' must differ. Only after all three does the wait form open and the database copy run, after
    ''' which the version combo is reloaded so the new version can be picked.
    ''' </summary>
    Private Sub btnCopiar_Click(sender As System.Object, e As System.EventArgs) Handles btnCopiar.Click
        Try

            ' The box offers Yes, No and Cancel; both No and Cancel abort.
            If MsgBox("Con esta acción va a duplicar la estructura de la Zonas de Visita de la Fuerza de Ventas de " + cmbVersionRegionesVisita.Text + ", para el Mes: " + cmbMesDes.Text + " del año: " + cmbAnioDes.Text, MsgBoxStyle.YesNoCancel, "Duplicación de versión") <> MsgBoxResult.Yes Then
                Exit Sub
            End If

            If String.IsNullOrEmpty(v_anioPoblacionesxColaborador) Or String.IsNullOrEmpty(v_mesPoblacionesxColaborador) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Debe seleccionar una version válida de la estructura de Zonas de Visita de la Fuerza de Ventas.", String.Empty, "Alerta")
                Exit Sub
            End If

            ' The year must match exactly as text while the month is compared ignoring case, so
            ' source month 'abc' with year '5' and destination 'ABC' with '5' count as the same
            ' version and are rejected.
            If v_anioPoblacionesxColaborador.Equals(cmbAnioDes.Text) And v_mesPoblacionesxColaborador.ToUpper.Equals(cmbMesDes.Text.ToUpper) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Para poder duplicar, seleccione un mes y año distintos al del origen de copia.", String.Empty, "Alerta")
                Exit Sub
            End If

            abrirP360WaitForm("Duplicando versión Zonas de Visita de la Fuerza de Ventas...")

            ' The copy happens in the database; if it throws, the refresh, the log entry and the
            ' success message are skipped and the catch blocks show the error.
            DB_DuplicarPlanRP(v_anioPoblacionesxColaborador, v_mesPoblacionesxColaborador, cmbAnioDes.Text, cmbMesDes.Text)
            refrescaDatosVersiones()

            registraLogConeccionyAccion(vg_usuario, "Duplicó versión información de: Zonas de Visita de la Fuerza de Ventas. Desde la versión: " & v_anioPoblacionesxColaborador & "-" & v_mesPoblacionesxColaborador & ", hacia la versión: " & cmbAnioDes.Text & "-" & cmbMesDes.Text & ". Siendo vigente la versión: " & vg_regiones_visita_version_vigente_por_colaborador)

            cmbVersionRegionesVisita.BackColor = estableceFocoComponenteCallToActionP360()

            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, "Copia finalizada. La copia ha sido efectuada satisfactoriamente, si desea puede trabajar con esa nueva versión.", String.Empty, "Informacion")

        Catch ex As Module_rutinasGlobalesPharma360.BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")
        Catch ex As System.Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Switching version reparses the combo, reloads the grid for the whole version and reveals the
    ''' edit groups; the label and the alert show the version as month-year.
    ''' </summary>
    Private Sub cmbVersionRegionesVisita_SellOut_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbVersionRegionesVisita.SelectedIndexChanged
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            Dim v_info As String = String.Empty

            preparaInformacion()

            v_info = "Usted está trabajando con la versión de 'Zonas de Visita de la Fuerza de Ventas': " & v_mesPoblacionesxColaborador & "-" & v_anioPoblacionesxColaborador
            lblAnioMesSeleccionados.Text = v_info

            ' Closed before the alert so the message is not hidden behind the wait form; Finally
            ' closes it again for the error paths.
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, v_info, String.Empty, "Informacion")

        Catch ex As System.Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the form of associated and unassociated populations for the selected province and
    ''' collaborator in the current version. It needs the general operator permission, and with no
    ''' collaborator selected nothing opens and no message is shown.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            abrirP360WaitForm("Abriendo sección de auditoría")

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                If paramColaborador.SelectedValue IsNot Nothing Then
                    registraLogConeccionyAccion(vg_usuario, "Abre la sección poblaciones asociadas y no asociadas por provincia")

                    frmColaboradoresxPoblacionNoAsociados.Show(paramProvincia.SelectedValue.ToString, paramColaborador.SelectedValue.ToString, paramProvincia.Text, paramColaborador.Text, v_anioPoblacionesxColaborador, v_mesPoblacionesxColaborador)
                End If

            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub paramColaborador_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles paramColaborador.SelectedIndexChanged
        Try
            ' Until a version is chosen (the collaborator list is hidden until then) there is
            ' nothing to refill; the list's own binding selects its first row while the form loads.
            If paramColaborador.SelectedValue IsNot Nothing AndAlso Not String.IsNullOrEmpty(v_anioPoblacionesxColaborador) Then

                ' The grid is refilled for this collaborator only, replacing the version-wide
                ' rows.
                T_POBLACIONXREPRESXVISITATableAdapter.FillBy_Colaborador(DS_PoblacionxRepresentantes.T_POBLACIONXREPRESXVISITA, CInt(paramColaborador.SelectedValue), CInt(v_anioPoblacionesxColaborador), v_mesPoblacionesxColaborador)

                ' The supervisor is kept in v_codSupervisor so InitNewRow can fill COD_SUP without
                ' another query; the label shows the name followed by the code in parentheses.
                v_codSupervisor = getdb_CodSupervisordeRepresentante(CInt(paramColaborador.SelectedValue))
                v_supervisor = getdb_nombreColaboradorDesdeCodigo(CInt(v_codSupervisor))
                lblSupervisor.Text = v_supervisor + "(" + CStr(v_codSupervisor) + ")"

            End If
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally

        End Try

    End Sub


    ''' <summary>
    ''' Makes the selected version the current one by writing two system parameters. It then rereads
    ''' both from the database and rebuilds the global current-version string as month-year, the
    ''' same shape as the combo text. This keeps the label and later checkbox checks in line with
    ''' what was stored.
    ''' </summary>
    Private Sub btnActualizarParametro_Click(sender As Object, e As EventArgs) Handles btnActualizarParametro.Click
        Dim v_estado As Integer

        Try
            If Not (String.IsNullOrEmpty(v_anioPoblacionesxColaborador) Or String.IsNullOrEmpty(v_mesPoblacionesxColaborador)) Then
                v_estado = MsgBox("La versión vigente de Zonas de Visita de la Fuerza de Ventas es " & vg_regiones_visita_version_vigente_por_colaborador & ". Desea establecer como vigente a la versión " & v_mesPoblacionesxColaborador & "-" & v_anioPoblacionesxColaborador & " ?", MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                ' Answering No leaves everything unchanged.
                If v_estado = vbYes Then
                    abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                    registraLogConeccionyAccion(vg_usuario, "Seteó la versión de Zonas de Visita de la Fuerza de Ventas, a: " & v_mesPoblacionesxColaborador & "-" & v_anioPoblacionesxColaborador & ". Siendo anteriormente vigente la versión: " & vg_regiones_visita_version_vigente_por_colaborador)

                    DB_ActualizaValorParametro("ANIO_POBLACIONES_X_COLABORADOR_VIGENTE", v_anioPoblacionesxColaborador)
                    DB_ActualizaValorParametro("MES_POBLACIONES_X_COLABORADOR_VIGENTE", v_mesPoblacionesxColaborador)

                    ' The global string is built from the stored values rather than from the local
                    ' fields; a stored month 'AB' and year '123' give 'AB-123'.
                    Dim d_resultadodb As Dictionary(Of String, String) = getParametrosSistemaDB(New String() {"MES_POBLACIONES_X_COLABORADOR_VIGENTE", "ANIO_POBLACIONES_X_COLABORADOR_VIGENTE"})

                    vg_regiones_visita_version_vigente_por_colaborador = d_resultadodb.Item("MES_POBLACIONES_X_COLABORADOR_VIGENTE") & "-" & d_resultadodb.Item("ANIO_POBLACIONES_X_COLABORADOR_VIGENTE")

                    lblAnioMesVigente.Text = "Versión vigente: " & vg_regiones_visita_version_vigente_por_colaborador

                    cerrarP360WaitForm()
                    despliegaAlertaP360(Me, My.Resources.mensaje_procesamientoCorrecto, "Se ha actualizado satisfactoriamente la versión vigente de las Zonas de Visita de la Fuerza de Ventas", String.Empty, My.Resources.info_icon32)
                ElseIf v_estado = vbNo Then

                End If
            Else
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "No es posibe efectuar configuración, seleccione una fecha válida", String.Empty, "Informacion")
            End If
        Catch ex As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            ' Non-business errors are shown here as a generic error.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the version combo from the versions present in T_POBLACIONXREPRESXVISITA. Failures
    ''' are wrapped in a generic-message exception whose inner exception keeps the cause for the
    ''' caller's alert.
    ''' </summary>
    Sub refrescaDatosVersiones()
        Try
            LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(cmbVersionRegionesVisita, "T_POBLACIONXREPRESXVISITA")

        Catch ex As Exception
            Throw New Exception(My.Resources.mensaje_alertaEjecucionProceso, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Parses the combo text as month, dash, year. When both parts are set, it reloads the grid for
    ''' that version along with the supervisor and collaborator lists. It then shows the edit groups
    ''' and lets verificaVersionVigenteenCheckBox compare the month-year text with the global
    ''' current version.
    ''' </summary>
    Private Sub preparaInformacion()
        Try

            ' Splits at the first dash: 'AB-123' gives index 2, month 'AB' and year '123'. With no
            ' dash (-1) or a leading dash (0), the fields keep their previous values.
            Dim v_mybusqueda As Int32 = cmbVersionRegionesVisita.Text.IndexOf("-")
            If v_mybusqueda > 0 Then
                v_mesPoblacionesxColaborador = cmbVersionRegionesVisita.Text.Substring(0, v_mybusqueda)
                v_anioPoblacionesxColaborador = cmbVersionRegionesVisita.Text.Substring(v_mybusqueda + 1)
            End If

            If Not (String.IsNullOrEmpty(v_anioPoblacionesxColaborador) Or String.IsNullOrEmpty(v_mesPoblacionesxColaborador)) Then
                ' The year goes through CInt, so a non-numeric year part throws and is rethrown
                ' wrapped.
                T_POBLACIONXREPRESXVISITATableAdapter.FillBy_versionPlan(DS_PoblacionxRepresentantes.T_POBLACIONXREPRESXVISITA, CInt(v_anioPoblacionesxColaborador), v_mesPoblacionesxColaborador)
                V_INTERFASE_COLABORADORTableAdapterSupervisor.Fill(DS_INTERFASE_COLABORADOR_SUPERVISOR.V_INTERFASE_COLABORADOR)
                V_INTERFASE_COLABORADORTableAdapterColaborador.Fill(DS_V_INTERFASE_COLABORADOR.V_INTERFASE_COLABORADOR)
            End If

            ' The groups become visible even when no version could be parsed.
            grpAsociacionesColaborador.Visible = True
            GroupBoxDuplicacionRegionesVisita.Visible = True
            grpColaborador.Visible = True

            verificaVersionVigenteenCheckBox(CheckBoxVigente, v_mesPoblacionesxColaborador & "-" & v_anioPoblacionesxColaborador, vg_regiones_visita_version_vigente_por_colaborador)

        Catch ex As Exception
            Throw New Exception(My.Resources.mensaje_alertaEjecucionProceso, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every change of the toggle's checked state, so both checking and unchecking print.
    ''' CreateDocument raises the header and footer events below, which read the current version.
    ''' </summary>
    Private Sub btnImprimeInformacionZonasdeVisiva_CheckedChanged(sender As Object, e As EventArgs) Handles btnImprimeInformacionZonasdeVisiva.CheckedChanged
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                registraLogConeccionyAccion(vg_usuario, "Impresión cubo o dashboard: Grid Configuración Zonas de Visita de la Fuerza de Ventas")

                PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl.CreateDocument()
                PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl.ShowPreview()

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
    ''' Footer: report title, implementation lab name and a resource text, joined with dashes.
    ''' </summary>
    Private Sub PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl_CreateMarginalFooterArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl.CreateMarginalFooterArea
        v_MensajeReporte = My.Resources.recurso_titulo_Pivot_ColaboradoresxPoblacion & " - " & vg_laboratorio_implementacion & " - " & My.Resources.recurso_Galteria_paginaWebGalteria

        CreaPiepaginaReportePivots(v_MensajeReporte, e)
    End Sub

    ''' <summary>
    ''' The header shows the version as year/month, the reverse of the month-year order used in the
    ''' labels and the combo.
    ''' </summary>
    Private Sub PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl_CreateMarginalHeaderArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl.CreateMarginalHeaderArea
        v_TituloReporte = My.Resources.recurso_titulo_Pivot_ColaboradoresxPoblacion & " Versión: " & v_anioPoblacionesxColaborador & "/" & v_mesPoblacionesxColaborador & " - " & vg_laboratorio_implementacion

        CreaCabeceraReportePivots(v_TituloReporte, e)
    End Sub

    ''' <summary>
    ''' Opens the audit form only for users with the general operator permission.
    ''' </summary>
    Private Sub btnAuditoriaCambios_Click(sender As Object, e As EventArgs) Handles btnAuditoriaCambios.Click
        Try

            abrirP360WaitForm("Abriendo sección de auditoría")

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                registraLogConeccionyAccion(vg_usuario, "Abre la sección de auditoría de Zonas de Visita de la Fuerza de Ventas")

                frmColaboradoresxPoblacionAuditoria.Show()
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Prefills a new grid row for the selected collaborator in the current version: supervisor,
    ''' collaborator, year, month, type 'GIRA' and user. COD_POB gets 9999, which ValidateRow
    ''' rejects, so the row cannot be committed until a population is chosen. Without the permission
    ''' an alert is shown and the row stays unfilled.
    ''' </summary>
    Private Sub GridViewAsignacionPoblacionesFuerzaVentas_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles GridViewAsignacionPoblacionesFuerzaVentas.InitNewRow
        Try

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                If paramColaborador.SelectedValue IsNot Nothing Then

                    Dim v_anioKPI As String = v_anioPoblacionesxColaborador
                    Dim v_mesKPI As String = v_mesPoblacionesxColaborador
                    Dim v_user As String = vg_usuario

                    Dim view As GridView = DirectCast(sender, GridView)

                    ' 9999 means paramColaborador_SelectedIndexChanged has not stored a supervisor
                    ' yet, so it is looked up now.
                    If v_codSupervisor = 9999 Then
                        GridViewAsignacionPoblacionesFuerzaVentas.SetRowCellValue(e.RowHandle, view.Columns("COD_SUP"), getdb_CodSupervisordeRepresentante(CInt(paramColaborador.SelectedValue)))
                    Else
                        GridViewAsignacionPoblacionesFuerzaVentas.SetRowCellValue(e.RowHandle, view.Columns("COD_SUP"), v_codSupervisor)
                    End If

                    GridViewAsignacionPoblacionesFuerzaVentas.SetRowCellValue(e.RowHandle, view.Columns("COD_COLAB"), CInt(paramColaborador.SelectedValue))
                    GridViewAsignacionPoblacionesFuerzaVentas.SetRowCellValue(e.RowHandle, view.Columns("COD_POB"), 9999)
                    GridViewAsignacionPoblacionesFuerzaVentas.SetRowCellValue(e.RowHandle, view.Columns("ANIO"), v_anioKPI)
                    GridViewAsignacionPoblacionesFuerzaVentas.SetRowCellValue(e.RowHandle, view.Columns("MES"), v_mesKPI)
                    GridViewAsignacionPoblacionesFuerzaVentas.SetRowCellValue(e.RowHandle, view.Columns("TIPO"), "GIRA")
                    GridViewAsignacionPoblacionesFuerzaVentas.SetRowCellValue(e.RowHandle, view.Columns("USUARIO"), v_user)

                End If
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As System.Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally


        End Try
    End Sub

    ''' <summary>
    ''' Checks four columns of the edited row and, for each empty one, shows an alert, sets a column
    ''' error and marks the row invalid; COD_POB also fails on 9999. Several failures each show
    ''' their own alert. Any exception, such as a DBNull cell that CStr cannot convert, also marks
    ''' the row invalid against the column being checked at that moment.
    ''' </summary>
    Private Sub GridViewAsignacionPoblacionesFuerzaVentas_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridViewAsignacionPoblacionesFuerzaVentas.ValidateRow

        Dim view As GridView = CType(sender, GridView)
        Dim MyColumn As DevExpress.XtraGrid.Columns.GridColumn = Nothing

        Try
            MyColumn = view.Columns("COD_COLAB")
            Dim val As String = CStr(view.GetRowCellValue(e.RowHandle, MyColumn))
            If (String.IsNullOrEmpty(val)) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(MyColumn, My.Resources.mensaje_informacionIncompleta & MyColumn.Caption)
            End If

            MyColumn = view.Columns("COD_SUP")
            val = CStr(view.GetRowCellValue(e.RowHandle, MyColumn))
            If (String.IsNullOrEmpty(val)) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(MyColumn, My.Resources.mensaje_informacionIncompleta & MyColumn.Caption)
            End If

            MyColumn = view.Columns("COD_POB")
            val = CStr(view.GetRowCellValue(e.RowHandle, MyColumn))
            If (String.IsNullOrEmpty(val) Or val.Equals("9999")) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(MyColumn, My.Resources.mensaje_informacionIncompleta & MyColumn.Caption)
            End If

            MyColumn = view.Columns("TIPO")
            val = CStr(view.GetRowCellValue(e.RowHandle, MyColumn))
            If (String.IsNullOrEmpty(val)) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(MyColumn, My.Resources.mensaje_informacionIncompleta & MyColumn.Caption)
            End If

        Catch ex As System.Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
            e.Valid = False
            view.SetColumnError(MyColumn, My.Resources.mensaje_informacionIncompleta & MyColumn.Caption)
        End Try

    End Sub

    ''' <summary>
    ''' Saves pending changes, but only up to a set day of the month. The question is asked first,
    ''' but Validate and EndEdit run whatever the answer. That way the row under edit is committed
    ''' to the DataTable before it is either written with Update or undone with RejectChanges.
    ''' </summary>
    Private Sub bnGrabarPoblacionesxColaborador_Click(sender As System.Object, e As System.EventArgs) Handles bnGrabarPoblacionesxColaborador.Click
        Try
            ' With a limit of 10, day 10 may still save and day 11 gets the period-exceeded alert.
            If vg_day <= vg_dia_maximo_cambio Then
                Dim v_estado As Integer
                v_estado = MsgBox("¿Desea Grabar los cambios efectuados? ", MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)

                Me.Validate()

                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                TPOBLACIONXREPRESXVISITABindingSource.EndEdit()
                If v_estado = vbYes Then
                    ' The adapter sends every pending insert, update and delete of its table, not
                    ' only the rows of the collaborator on screen.
                    T_POBLACIONXREPRESXVISITATableAdapter.Update(DS_PoblacionxRepresentantes)
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodBase.GetCurrentMethod().Name)
                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
                ElseIf v_estado = vbNo Then
                    ' No discards every unsaved change in the dataset.
                    DS_PoblacionxRepresentantes.RejectChanges()
                End If

                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "El periodo definido para hacer estos cambios ha sido superado(máximo día " & Convert.ToString(vg_dia_maximo_cambio) & " c/mes), Contacte al Administrador ", String.Empty, "Alerta")
            End If
        Catch ex As SqlClient.SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As System.Exception
            cerrarP360WaitForm()

            ' The duplicate-association message is shown only when a data constraint is violated.
            ' Every other exception gets the generic error.
            If TypeOf ex Is System.Data.ConstraintException Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "El Representante seleccionado esta ya asociado a la población", String.Empty, "Alerta")
            Else
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End If

            ' Any non-SQL failure keeps the pending changes in the DataSet, as the SqlException
            ' branch does, so the user can correct them and save again.
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Rescales every control through the helper prepared in cargainicialformulario.
    ''' </summary>
    Private Sub frmColaboradoresxPoblacion_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        oRedimensionarP360.ResizeAllControls(Me)
    End Sub

    ''' <summary>
    ''' Ctrl+V while no cell editor is open pastes clipboard rows through the shared routine. The
    ''' map says which clipboard column fills which grid column, so the third column goes to
    ''' COD_POB. Marking the key handled stops the grid's own paste, and with an editor open the key
    ''' goes to the editor as usual.
    ''' </summary>
    Private Sub GridControlAsignacionPoblacionesFuerzaVentas_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles GridControlAsignacionPoblacionesFuerzaVentas.ProcessGridKey
        Try
            If GridViewAsignacionPoblacionesFuerzaVentas.ActiveEditor Is Nothing Then
                If e.Control AndAlso e.KeyCode = Keys.V Then
                    Dim dict As New Dictionary(Of Integer, String) From {
                        {0, "COD_COLAB"},
                        {1, "COD_SUP"},
                        {2, "COD_POB"},
                        {3, "TIPO"},
                        {4, "ANIO"},
                        {5, "MES"}
                    }

                    Module_rutinasGlobalesPharma360.PasteDataFromClipboard(Me, GridViewAsignacionPoblacionesFuerzaVentas, dict)
                    e.Handled = True
                End If
            End If
        Catch ex As SqlClient.SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As System.Exception
            ' A constraint violation while pasting is reported as a duplicate association.
            If TypeOf ex Is System.Data.ConstraintException Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Registro duplicado, el representante seleccionado está ya asociado con la información", String.Empty, "Alerta")
            Else
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End If
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

End Class
