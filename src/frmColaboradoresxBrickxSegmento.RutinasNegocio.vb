' Business actions of a form that assigns sales collaborators to territorial blocks and segments,
' one year-month version at a time. The loading routines fill the typed dataset for a period or
' for a collaborator and reveal the grid and its tool groups. Grid events seed and check new rows.
' The save button writes the dataset through the table adapter, but only up to a cutoff day of the
' month. Form-level fields (origin year and month, the selected collaborator, v_supervisor) and
' the global current-version string carry state between these handlers, so a collaborator should
' be loaded before rows are added.
Imports System.Data.SqlClient
Imports System.Text
Imports DevExpress.XtraEditors
Imports DevExpress.XtraWizard
Imports Seguridad
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPivotGrid
Imports Module_ClasesP360.RedimensionarP360
Imports DevExpress.XtraBars
Imports Module_rutinasGlobalesPharma360
Partial Public Class frmColaboradoresxBrickxSegmento
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Definición de variables del formulario"

#End Region

#Region "Rutinas de negocios"

    ''' <summary>
    ''' Marks the loaded origin year-month as the current version in the system parameters, then
    ''' refreshes the global version string and the labels.
    ''' </summary>
    Private Sub btnActualizarParametro_Click(sender As Object, e As EventArgs) Handles btnActualizarParametro.Click

        Try
            ' Select Case False picks the first case whose expression is False, which happens only
            ' when both year and month are set. For example, with the year set and the month empty
            ' the Or gives True, so Case Else shows the warning.
            Select Case False
                Case String.IsNullOrEmpty(v_anioOrigenBricksxColaborador) Or String.IsNullOrEmpty(v_mesOrigenBricksxColaborador)
                    Dim retval As Integer
                    retval = MsgBox("La versión vigente de los bloques territoriales es " + vg_bricks_version_vigente_por_colaborador + ". Desea establecer como vigente " +
                                "a la versión " + v_mesOrigenBricksxColaborador + "-" + v_anioOrigenBricksxColaborador + " ?", MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                    If retval = DialogResult.Yes Then
                        'Carga Información de los parámetros del sistema

                        abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                        ' The log entry records both the new and the previous version, so it is
                        ' written while the global still holds the old value.
                        registraLogConeccionyAccion(vg_usuario, "Seteó la versión de bloques territoriales, a: " + v_mesOrigenBricksxColaborador + "-" + v_anioOrigenBricksxColaborador + ". Siendo anteriormente vigente la versión: " + vg_bricks_version_vigente_por_colaborador)
                        ' Year and month are stored as two separate parameter updates, and their
                        ' keys are the ones read back just below.
                        DB_ActualizaValorParametro("ANIO_BRICKS_X_COLABORADOR_VIGENTE", v_anioOrigenBricksxColaborador)
                        DB_ActualizaValorParametro("MES_BRICKS_X_COLABORADOR_VIGENTE", v_mesOrigenBricksxColaborador)
                        ' Both parameters are read back from the database (the query runs twice,
                        ' once per item) and joined month first, then a hyphen, then year. This is
                        ' the same order the confirmation message uses and the one the check-box
                        ' comparison in muestraBloquesTeritorialesxPeriodo expects.
                        vg_bricks_version_vigente_por_colaborador = getParametrosSistemaDB({"MES_BRICKS_X_COLABORADOR_VIGENTE",
                                                                                            "ANIO_BRICKS_X_COLABORADOR_VIGENTE"}).Item("MES_BRICKS_X_COLABORADOR_VIGENTE") + "-" + getParametrosSistemaDB({"MES_BRICKS_X_COLABORADOR_VIGENTE",
                                                                                            "ANIO_BRICKS_X_COLABORADOR_VIGENTE"}).Item("ANIO_BRICKS_X_COLABORADOR_VIGENTE")

                        'Se cambia el texto para indicar la nueva versión vigente de Segmentos Competitivos
                        lblAnioMesSeleccionados.Text = "Versión vigente: " + vg_bricks_version_vigente_por_colaborador
                        ' Both labels now show the same text, so the "working with" caption set by
                        ' muestraBloquesTeritorialesxPeriodo is replaced until the next period
                        ' load.
                        lblAnioMesVigente.Text = "Versión vigente: " + vg_bricks_version_vigente_por_colaborador

                        cerrarP360WaitForm()

                        'Despliegan Alerta de proceso de Información
                        despliegaAlertaP360(Me, My.Resources.mensaje_procesamientoCorrecto, "Se ha actualizado satisfactoriamente la versión vigente de segmentos competitivos", String.Empty, My.Resources.info_icon32)
                    ElseIf retval = DialogResult.No Then
                        Exit Sub
                    End If
                Case Else
                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "No es posibe efectuar configuración, seleccione una fecha válida", String.Empty, "Informacion")
            End Select


        Catch boex As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, boex.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            ' Non-business errors are shown here as a generic error.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            ' Finally runs on every exit path, including Exit Sub.
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Seeds a row the user has just added with the loaded version, the current user and the
    ''' selected collaborator and supervisor. Without the permission the row still exists but gets
    ''' no defaults, so ValidateRow rejects it until those columns are filled by hand.
    ''' </summary>
    Private Sub GridViewAsignacionBricksxRepresentante_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GridViewAsignacionBloquesTerritorialesFuerzaVentas.InitNewRow
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)

                Dim v_anioref As String = v_anioOrigenBricksxColaborador
                Dim v_mesref As String = v_mesOrigenBricksxColaborador
                Dim v_usuario As String = vg_usuario


                Dim view As GridView = CType(sender, GridView)
                ' Every new row starts as visit type "SEDE". The user can still change it in the
                ' grid.
                GridViewAsignacionBloquesTerritorialesFuerzaVentas.SetRowCellValue(e.RowHandle, view.Columns("TIPOVISITA"), "SEDE")
                ' The form-level origin year and month are used, so new rows belong to the version
                ' currently loaded in the grid.
                GridViewAsignacionBloquesTerritorialesFuerzaVentas.SetRowCellValue(e.RowHandle, view.Columns("ANIO"), v_anioOrigenBricksxColaborador)
                GridViewAsignacionBloquesTerritorialesFuerzaVentas.SetRowCellValue(e.RowHandle, view.Columns("MES"), v_mesOrigenBricksxColaborador)
                GridViewAsignacionBloquesTerritorialesFuerzaVentas.SetRowCellValue(e.RowHandle, view.Columns("USUARIO"), v_usuario)
                ' With no collaborator selected, COD_COLAB stays empty and ValidateRow flags it.
                If (String.IsNullOrEmpty(v_colaboradorOrigenoPivot) = False) Then GridViewAsignacionBloquesTerritorialesFuerzaVentas.SetRowCellValue(e.RowHandle, view.Columns("COD_COLAB"), v_colaboradorOrigenoPivot)
                ' v_supervisor is looked up by muestraBloquesTeritorialesxColaborador. It is empty
                ' if that lookup failed or found no supervisor.
                If (String.IsNullOrEmpty(v_supervisor) = False) Then GridViewAsignacionBloquesTerritorialesFuerzaVentas.SetRowCellValue(e.RowHandle, view.Columns("COD_SUP"), v_supervisor)

                cerrarP360WaitForm()

            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.dataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.dataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the row in edit mode while any of seven key columns is empty. Each empty column gets
    ''' its own message box and its own column error, so every missing field is marked at once. For
    ''' example, a seeded row lacking COD_SEG and COD_BRICK produces two message boxes and two
    ''' marked columns.
    ''' </summary>
    Private Sub GridViewAsignacionBricksxRepresentante_ValidateRow(sender As Object, e As ValidateRowEventArgs) Handles GridViewAsignacionBloquesTerritorialesFuerzaVentas.ValidateRow
        Dim view As GridView = CType(sender, GridView)
        Dim col As GridColumn = Nothing
        Try
            col = view.Columns("COD_SEG")
            ' A DBNull cell is read as an empty string, so it is flagged like any other empty
            ' value and the columns after it are still checked.
            Dim s1 As String = Convert.ToString(view.GetRowCellValue(e.RowHandle, col))
            If String.IsNullOrEmpty(s1) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(col, My.Resources.mensaje_informacionIncompleta + col.Caption)
            End If
            col = view.Columns("COD_COLAB")
            Dim s2 As String = Convert.ToString(view.GetRowCellValue(e.RowHandle, col))
            If String.IsNullOrEmpty(s2) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(col, My.Resources.mensaje_informacionIncompleta + col.Caption)
            End If
            col = view.Columns("COD_BRICK")
            Dim s3 As String = Convert.ToString(view.GetRowCellValue(e.RowHandle, col))
            If String.IsNullOrEmpty(s3) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(col, My.Resources.mensaje_informacionIncompleta + col.Caption)
            End If
            col = view.Columns("ANIO")
            Dim s4 As String = Convert.ToString(view.GetRowCellValue(e.RowHandle, col))
            If String.IsNullOrEmpty(s4) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(col, My.Resources.mensaje_informacionIncompleta + col.Caption)
            End If
            col = view.Columns("MES")
            Dim s5 As String = Convert.ToString(view.GetRowCellValue(e.RowHandle, col))
            If String.IsNullOrEmpty(s5) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(col, My.Resources.mensaje_informacionIncompleta + col.Caption)
            End If
            col = view.Columns("USUARIO")
            Dim s6 As String = Convert.ToString(view.GetRowCellValue(e.RowHandle, col))
            If String.IsNullOrEmpty(s6) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(col, My.Resources.mensaje_informacionIncompleta + col.Caption)
            End If
            col = view.Columns("TIPOVISITA")
            Dim stipo_visita As String = Convert.ToString(view.GetRowCellValue(e.RowHandle, col))
            If String.IsNullOrEmpty(stipo_visita) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(col, My.Resources.mensaje_informacionIncompleta + col.Caption)
            End If
        Catch ex As Exception
            ' col still holds the column being checked when the exception occurred, so the error
            ' mark lands on that column.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
            e.Valid = False
            view.SetColumnError(col, My.Resources.mensaje_informacionIncompleta + col.Caption)
        End Try
    End Sub

    Private Sub frmColaboradoresxBrickxSegmento_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Every resize hands the whole form to the shared resizer so the controls are rescaled
        ' again.
        oRedimensionarP360.ResizeAllControls(Me)
    End Sub

    ''' <summary>
    ''' Saves the grid's pending inserts, edits and deletions, or discards them, after a
    ''' confirmation. This is allowed only up to the configured day of the month.
    ''' </summary>
    Private Sub btnGrabarBrickxSegmentoxColaborador_Click(sender As Object, e As EventArgs) Handles btnGrabarBrickxSegmentoxColaborador.Click

        Try
            ' With a maximum of 10, days 1 to 10 may save and day 11 onward gets the
            ' period-exceeded alert, leaving the changes unsaved in the dataset.
            If vg_day <= vg_dia_maximo_cambio Then
                v_detalleAlertaUsuario = "Se procederá a grabar la información seleccionada de los bloques territoriales para el periodo " +
                                       cmbversionAnioMesBricksOrigen.Text + ". ¿Desea Grabar los cambios efectuados?"

                Dim retval As Integer
                ' The answer is collected before Validate and EndEdit, so both answers still
                ' commit the edit in progress to the table first.
                retval = MsgBox(v_detalleAlertaUsuario, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)

                ' Validate pushes the value of the focused editor into the grid before the binding
                ' source ends its edit.
                Me.Validate()
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                ' EndEdit moves the current grid row into the DataTable. Without it, Update would
                ' not see that row. A duplicate key among dataset rows surfaces here as a
                ' ConstraintException.
                Me.TBRICKREPSEGMENTOBindingSource.EndEdit()
                If retval = DialogResult.Yes Then
                    ' The table adapter sends every added, modified and deleted row of the
                    ' dataset, including rows removed by the bulk-delete button.
                    Me.T_BRICK_REP_SEGTableAdapter.Update(Me.DS_T_BRICK_REP_SEG)
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " + System.Reflection.MethodInfo.GetCurrentMethod().Name)
                    'Despliegan Alerta de proceso de Información grabada
                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
                ElseIf retval = DialogResult.No Then
                    ' RejectChanges undoes all pending changes in the dataset, including the edit
                    ' EndEdit just committed and any bulk deletions.
                    Me.DS_T_BRICK_REP_SEG.RejectChanges()
                End If
                cerrarP360WaitForm()

            Else
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "El periodo definido para hacer estos cambios ha sido superado(máximo día " & Convert.ToString(vg_dia_maximo_cambio) & " c/mes), Contacte al Administrador ", String.Empty, "Alerta")
            End If

        Catch ex As SqlClient.SqlException
            cerrarP360WaitForm()
            ' SQL errors go to the shared handler with the error number, message and procedure
            ' name, and it does not rethrow them.
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Select Case True
                ' This branch does not close the wait form itself. The Finally block does that
                ' after the alert.
                Case TypeOf ex Is System.Data.ConstraintException
                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "El Representante seleccionado esta ya asociado al bloque territorial", String.Empty, "Alerta")
                Case Else
                    cerrarP360WaitForm()
                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End Select
            ' Any other failure keeps the unsaved changes in the dataset, so the user can correct
            ' them and save again.
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Removes every selected grid row after confirmation. The removal stays pending in the dataset
    ''' until the save button sends it, and answering No there restores the rows.
    ''' </summary>
    Private Sub ToolStripButtonDeleteAllSelectedRows_Click(sender As Object, e As EventArgs) Handles ToolStripButtonDeleteAllSelectedRows.Click
        Try
            Dim retval As Integer
            retval = MsgBox(My.Resources.mensaje_eliminarInformacionMasivamenteDetalle, MsgBoxStyle.YesNo, My.Resources.mensaje_eliminarInformacionMasivamente)
            If retval = DialogResult.Yes Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                ' Begin/EndDataUpdate suspend grid refreshes while several rows are deleted, then
                ' redraw once.
                GridViewAsignacionBloquesTerritorialesFuerzaVentas.BeginDataUpdate()
                GridViewAsignacionBloquesTerritorialesFuerzaVentas.DeleteSelectedRows()
                GridViewAsignacionBloquesTerritorialesFuerzaVentas.EndDataUpdate()

                cerrarP360WaitForm()

            ElseIf retval = DialogResult.No Then
                Exit Sub
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on every toggle, both checking and unchecking, so each click opens a
    ''' new preview.
    ''' </summary>
    Private Sub btnImprimeInformacionBloquesTerritoriales_CheckedChanged(sender As Object, e As EventArgs) Handles btnImprimeInformacionBloquesTerritoriales.CheckedChanged
        Try

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                registraLogConeccionyAccion(vg_usuario, "Impresión cubo o dashboard: Grid Configuración Zonas de Visita de la Fuerza de Ventas")
                ' The printable link must build its document before the preview can show it.
                ' Building it raises the header and footer events below.
                Me.PrintableComponentLinkGridControlBricksxColaborador.CreateDocument()
                Me.PrintableComponentLinkGridControlBricksxColaborador.ShowPreview()

                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.dataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.dataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub PrintableComponentLinkGridControlBricksxColaborador_CreateMarginalFooterArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLinkGridControlBricksxColaborador.CreateMarginalFooterArea
        ' The footer text is the report title, the implementing laboratory name and a web-page
        ' resource, joined with " - ".
        v_MensajeReporte = My.Resources.recurso_titulo_Pivot_BloquesTerritorialesxPoblacion + " - " +
                vg_laboratorio_implementacion + " - " + My.Resources.recurso_Galteria_paginaWebGalteria
        CreaPiepaginaReportePivots(v_MensajeReporte, e)
    End Sub

    Private Sub PrintableComponentLinkGridControlBricksxColaborador_CreateMarginalHeaderArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLinkGridControlBricksxColaborador.CreateMarginalHeaderArea
        ' The header writes the version year first, then a slash and the month, unlike the
        ' month-hyphen-year form used in the labels and parameters.
        v_TituloReporte = My.Resources.recurso_titulo_Pivot_BloquesTerritorialesxPoblacion + " Versión: " +
                                       v_anioOrigenBricksxColaborador + "/" + v_mesOrigenBricksxColaborador + " - " +
                                       vg_laboratorio_implementacion

        CreaCabeceraReportePivots(v_TituloReporte, e)
    End Sub


#End Region

#Region "Rutinas de uso General"
    ''' <summary>
    ''' Loads the assignments of one version and the collaborator list, shows the grid and its tool
    ''' groups, and ticks the current-version check box when this period is the current one.
    ''' </summary>
    Public Sub muestraBloquesTeritorialesxPeriodo(ByVal p_anioBricksxColaborador As String, ByVal p_mesBricksxColaborador As String)

        Try
            ' Only rows of the requested year and month are loaded into the shared table that the
            ' grid and the save button use.
            Me.T_BRICK_REP_SEGTableAdapter.FillBy_versionPlan(Me.DS_T_BRICK_REP_SEG.T_BRICK_REP_SEG, p_anioBricksxColaborador, p_mesBricksxColaborador)
            ' Collaborators are filtered by type 1, which feeds the grid's collaborator choices.
            Me.V_INTERFASE_COLABORADORTableAdapter.FillByTipo(Me.DS_V_INTERFASE_COLABORADOR.V_INTERFASE_COLABORADOR, 1)

            Dim strCaptionVersionBricks As String = "Usted está trabajando con la versión de 'bloques territoriales de FFVV': " + p_mesBricksxColaborador + "-" + p_anioBricksxColaborador
            lblAnioMesSeleccionados.Text = strCaptionVersionBricks

            ' Both date labels copy the combo text rather than the parameters, so they show
            ' whatever the combo currently displays.
            lblCopiaSectoresLogicos_Fecha.Text = cmbversionAnioMesBricksOrigen.Text
            lblTerritoriosNoAsociadosaReps_Fecha.Text = cmbversionAnioMesBricksOrigen.Text

            'Desplegando dataGridview y botones
            GridControlAsignacionBloquesTerritorialesFuerzaVentas.Visible = True
            BindingbRICKSXREPXSEGMENTO.Visible = True
            grpFiltros.Visible = True
            grpTerritoriosNoAsociadosaReps.Visible = True
            grpCopiar.Visible = True
            grpCopiarSectoresLogicos.Visible = True
            ' The copy destination defaults to the period just loaded, so a copy targets that
            ' period unless the user changes it.
            cmbAnioDestino.Text = p_anioBricksxColaborador
            cmbMesDestino.Text = p_mesBricksxColaborador

            ' The period is built month-hyphen-year so that it compares equal to the global
            ' version string built the same way in btnActualizarParametro_Click.
            verificaVersionVigenteenCheckBox(CheckBoxVigente, p_mesBricksxColaborador + "-" + p_anioBricksxColaborador, vg_bricks_version_vigente_por_colaborador)

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            ' The routine never opens a wait form but closes one on every exit, so a wait form
            ' already on screen ends here.
            cerrarP360WaitForm()
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the grid with one collaborator's assignments for the current origin version and
    ''' looks up that collaborator's supervisor for new rows.
    ''' </summary>
    Private Sub muestraBloquesTeritorialesxColaborador(ByVal p_colaborador As String)

        Try

            ' It runs only when the collaborator, year and month are all non-empty. Otherwise the
            ' grid and v_supervisor keep their previous contents.
            If (String.IsNullOrEmpty(p_colaborador) Or
                    String.IsNullOrEmpty(v_anioOrigenBricksxColaborador) Or
                    String.IsNullOrEmpty(v_mesOrigenBricksxColaborador)) = False Then

                ' The version combo is refilled from the given object name before the grid is
                ' refilled.
                LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(cmbversionAnioMesBricksOrigen, "ddd.T_BRICK_REP_SEG")
                ' The fill replaces the period view in the shared table, so later saves act on
                ' this collaborator's rows.
                Me.T_BRICK_REP_SEGTableAdapter.FillBy_Colaborador(Me.DS_T_BRICK_REP_SEG.T_BRICK_REP_SEG, p_colaborador, v_anioOrigenBricksxColaborador, v_mesOrigenBricksxColaborador)
                lblCopiaSectoresLogicos_Representante.Text = cmbColaboradorOrigenoPivot.Text
                lblTerritoriosNoAsociadosaReps_Representante.Text = cmbColaboradorOrigenoPivot.Text

                'Localizando dato de supervisor
                v_supervisor = String.Empty
                ' Single quotes in the code are doubled so the value cannot end the SQL string
                ' literal early. Only the supervisor column of the matching collaborator is read.
                Dim dtResultadoSupervisor As DataTable = ObtieneDatosComoDataSource("select T_C_COD_COLAB from t_colaborador where COD_COLAB='" + p_colaborador.Replace("'", "''") + "'")
                ' If the collaborator has no row, Rows(0) throws before the assignment. The error
                ' is shown and v_supervisor stays empty. A DBNull supervisor becomes
                ' an empty string, and new rows then get no COD_SUP.
                v_supervisor = dtResultadoSupervisor.Rows(0)("T_C_COD_COLAB").ToString

            End If

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

#End Region


End Class
