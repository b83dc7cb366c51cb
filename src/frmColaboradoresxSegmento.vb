' Manages versions of the assignment of collaborators to segments. It loads the collaborator,
' segment and segment-by-line lookups, lists the available month-year versions in a combo, and
' loads the rows of the chosen version into an editable grid. The chosen month and year are parsed
' from the combo text and kept in two fields that later actions read: copying a version to another
' month and year, making it the current version in the system parameters, prefilling new grid
' rows, printing the grid, and saving edits. Actions that change data sit behind a permission
' check, a confirmation dialog or a day-of-month limit, and the longer steps show a wait form that
' Finally closes again.
Imports Seguridad
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Collections.Generic
Imports System.Text
Imports System.Security.Cryptography
Imports Pharma360.Module_rutinasGlobalesPharma360
Imports Pharma360.Module_VariablesGlobalesP360
Imports Pharma360.Module_ClasesP360
Imports Pharma360.Module_AlertasMensajesSistema
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid

Public Class frmColaboradoresxSegmento

    ''' <summary>
    ''' Year and month of the selected version, as text. Only preparaInformacion sets them, and they
    ''' stay empty until a version is picked in the combo. The copy and make-current buttons check
    ''' for that empty state.
    ''' </summary>
    Private v_anioSegmentosxColaborador As String = String.Empty
    Private v_mesSegmentosxColaborador As String = String.Empty

    ''' <summary>
    ''' Shared by the load routine, which calls FindAllControls on the form, and by the Resize
    ''' handler, which calls ResizeAllControls on it.
    ''' </summary>
    Private oRedimensionarP360 As New RedimensionarP360()

    ''' <summary>
    ''' Footer and header text, rebuilt each time the print link asks for its marginal areas.
    ''' </summary>
    Private v_MensajeReporte As String
    Private v_TituloReporte As String

    ''' <summary>
    ''' Any error during the initial load is shown to the user, and the form still opens.
    ''' </summary>
    Private Sub frmRepsxLinea_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            cargainicialformulario()
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Loads the rows of the version passed in before the form is displayed. The version fields are
    ''' not set here, so copying, making a version current, the print header and new rows all wait
    ''' for a selection in the combo. On the first display the Load event also runs, so
    ''' cargainicialformulario runs a second time after this call.
    ''' </summary>
    Public Overloads Sub Show(ByVal p_anioVersion As Integer, ByVal p_mesVersion As String)
        Try
            cargainicialformulario()
            ' The year is passed as an Integer and the month as a String, the same way
            ' preparaInformacion calls this fill after its CInt conversion.
            T_SEGMENTOSXCOLABORADORTableAdapter.FillByVersionPlan(SegmentosxColaboradorDS.T_SEGMENTOSXCOLABORADOR, p_anioVersion, p_mesVersion)
            MyBase.Show()
            ' Lets pending window messages run so the form paints before the wait form is closed
            ' in Finally.
            Application.DoEvents()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Fills the lookup tables the grid needs, sets the label for the current version from the
    ''' global value, and rebuilds the version combo. Failures are shown rather than rethrown, so
    ''' both callers go on after an error.
    ''' </summary>
    Sub cargainicialformulario()
        Try
            oRedimensionarP360.FindAllControls(Me)

            registraLogConeccionyAccion(vg_usuario, "Ingresó a interface de: Asignación de la Parrilla Promocional")

            'Mensaje base
            lblAnioMesVigente.Text = "Versión vigente: " + vg_segmentos_competitivos_version_vigente_por_colaborador
            ' Starts unchecked. preparaInformacion later sets it by comparing the selected version
            ' with the current one.
            CheckBoxSegmentoCompetitivoVigente.Checked = False

            V_COLABORADORTableAdapter.Fill(Me.DS_v_colaborador.V_COLABORADOR)
            T_SEGMENTOSTableAdapter.Fill(DS_Segmentos_ADMIN.T_SEGMENTOS)
            V_SEGMENTOSXLINEATableAdapter.Fill(Me.DS_V_SEGMENTOSXLINEA.V_SEGMENTOSXLINEA)

            cmbVersionSegmentosCompetitivosFuerzaVentas.BackColor = estableceFocoComponenteCallToActionP360()
            ' Last step, after the lookups are filled, so the combo lists the versions held in the
            ' segments-by-collaborator table.
            refrescaDatosVersiones()
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Needs the general operator permission. Without it the user sees an alert and no report is
    ''' opened.
    ''' </summary>
    Private Sub PrevisualizarSimulacion_Click(sender As Object, e As EventArgs) Handles PrevisualizarSimulacion.Click
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)
                ' Logs the handler's own name, taken by reflection, as the action.
                Call registraLogConeccionyAccion(vg_usuario, "Proceso : " + System.Reflection.MethodBase.GetCurrentMethod().Name)
                Dim oVisualizador As New frmVisualizadorReportesCrystalReports
                oVisualizador.Show("rpt_estructuraFV.rpt")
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
    ''' Splits the combo text at its first dash into month (before it) and year (after it). For
    ''' example "03-2024" gives IndexOf = 2, month "03" and year "2024". Then it reloads that
    ''' version's rows and updates the current-version checkbox.
    ''' </summary>
    Private Sub preparaInformacion()
        Dim nPOs As Integer
        Try
            nPOs = cmbVersionSegmentosCompetitivosFuerzaVentas.Text.IndexOf("-")
            ' The text is split only when a dash exists after the first character. Otherwise the
            ' two fields keep their earlier values, and the fill below uses those.
            If (nPOs > 0) Then
                v_mesSegmentosxColaborador = cmbVersionSegmentosCompetitivosFuerzaVentas.Text.Substring(0, nPOs)
                v_anioSegmentosxColaborador = cmbVersionSegmentosCompetitivosFuerzaVentas.Text.Substring(nPOs + 1)

                'Actualiza la información con las tablas de D-1
                V_COLABORADORTableAdapter.Fill(Me.DS_v_colaborador.V_COLABORADOR)
            End If

            'Actualiza la información con las tablas de D-1
            T_SEGMENTOSXCOLABORADORTableAdapter.FillByVersionPlan(SegmentosxColaboradorDS.T_SEGMENTOSXCOLABORADOR, CInt(v_anioSegmentosxColaborador), v_mesSegmentosxColaborador)
            grpCopiar.Visible = True

            'Verifica si el valor cargado en el combo es la versión vigente
            verificaVersionVigenteenCheckBox(CheckBoxSegmentoCompetitivoVigente, v_mesSegmentosxColaborador & "-" & v_anioSegmentosxColaborador, vg_segmentos_competitivos_version_vigente_por_colaborador)

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Copies the selected version to the month and year picked in the destination combos. Guards
    ''' run first: a version must be selected, and the destination must differ from the source. Only
    ''' a Yes answer in the confirmation starts the copy.
    ''' </summary>
    Private Sub btnCopiar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCopiar.Click
        Dim response As Integer
        Try
            If (String.IsNullOrEmpty(v_anioSegmentosxColaborador) Or String.IsNullOrEmpty(v_mesSegmentosxColaborador)) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Debe seleccionar una versión válida de Asignación de la Parrilla Promocional.", String.Empty, "Alerta")
            Else

                ' The year must match exactly as text, while the month is compared without regard
                ' to case. So "marzo" and "MARZO" count as the same month.
                If (v_anioSegmentosxColaborador.Equals(cmbAnioDes.Text) And v_mesSegmentosxColaborador.ToUpper.Equals(cmbMesDes.Text.ToUpper)) Then
                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Para poder duplicar, seleccione un mes y año distintos al del origen de copia.", String.Empty, "Alerta")
                Else
                    response = MsgBox("Con esta acción va a duplicar la estructura de la asignación de la Parrilla Promocional de " + cmbVersionSegmentosCompetitivosFuerzaVentas.Text + ", para el mes: " + cmbMesDes.Text + " del año: " + cmbAnioDes.Text, MsgBoxStyle.YesNoCancel, "Duplicación de versión.")
                    ' The dialog offers Yes, No and Cancel. No and Cancel both leave everything
                    ' unchanged.
                    If response = MsgBoxResult.Yes Then
                        abrirP360WaitForm("Duplicando versión Segmentos Competitivos de la Fuerza de Venta...")
                        'Habilita copia entre bases de datos
                        DB_HabilitamodoCopiaBulk_PobRep()

                        DB_DuplicarPlanFV(v_anioSegmentosxColaborador, v_mesSegmentosxColaborador, cmbAnioDes.Text, cmbMesDes.Text)

                        'Actualiza el arreglo de versiones disponibles
                        refrescaDatosVersiones()

                        'deshabilita copia entre bases de datos
                        DB_DesHabilitamodoCopiaBulk_PobRep()
                        registraLogConeccionyAccion(vg_usuario, "Duplicó versión información de: asignación de la Parrilla Promocional. Desde la versión: " + v_anioSegmentosxColaborador + "-" + v_mesSegmentosxColaborador + ", hacia la versión: " + cmbAnioDes.Text + "-" + cmbMesDes.Text + ". Siendo vigente la versión: " + vg_segmentos_competitivos_version_vigente_por_colaborador)
                        cmbVersionSegmentosCompetitivosFuerzaVentas.BackColor = estableceFocoComponenteCallToActionP360()

                        ' Closed before the success alert so the alert is not covered by the wait
                        ' form. Finally closes it again on every path.
                        cerrarP360WaitForm()
                        'Alerta de finalización proceso
                        despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, "Copia Finalizada. La copia ha sido efectuada satisfactoriamente, si desea puede trabajar con esa nueva versión.", String.Empty, "Informacion")

                    End If
                End If

            End If

        Catch bE As Module_rutinasGlobalesPharma360.BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, bE.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()

        End Try

    End Sub

    ''' <summary>
    ''' Unlike the other routines, this one rethrows. Any failure is wrapped in a new exception with
    ''' the alert message, keeping the original as the inner exception, and the caller's catch shows
    ''' it.
    ''' </summary>
    Sub refrescaDatosVersiones()
        Try
            'Actualiza el arreglo de versiones disponibles
            LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(cmbVersionSegmentosCompetitivosFuerzaVentas, "ddd.T_SEGMENTOSXCOLABORADOR")
        Catch ex As Exception
            Throw New Exception(My.Resources.mensaje_alertaEjecucionProceso, ex)
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Makes the selected version the current one. Both parameters are saved, then read back from
    ''' the database to rebuild the global month-dash-year value and the label.
    ''' </summary>
    Private Sub btnActualizarParametro_Click(sender As Object, e As EventArgs) Handles btnActualizarParametro.Click
        Dim response As Integer
        Try
            If Not (String.IsNullOrEmpty(v_anioSegmentosxColaborador) Or String.IsNullOrEmpty(v_mesSegmentosxColaborador)) Then
                response = MsgBox("La versión vigente de asignación de la Parrilla Promocional es " & vg_segmentos_competitivos_version_vigente_por_colaborador & ". Desea establecer como vigente a la versión " + v_mesSegmentosxColaborador + "-" + v_anioSegmentosxColaborador + " ?", MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                If response = MsgBoxResult.Yes Then
                    abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                    registraLogConeccionyAccion(vg_usuario, "Seteó la versión de asignación de la Parrilla Promocional, a: " + v_mesSegmentosxColaborador + "-" + v_anioSegmentosxColaborador + ". Siendo anteriormente vigente la versión: " + vg_segmentos_competitivos_version_vigente_por_colaborador)
                    ' Year and month are stored as two separate system parameters.
                    DB_ActualizaValorParametro("ANIO_SEGMENTOS_X_COLABORADOR_VIGENTE", v_anioSegmentosxColaborador)
                    DB_ActualizaValorParametro("MES_SEGMENTOS_X_COLABORADOR_VIGENTE", v_mesSegmentosxColaborador)
                    Dim listaVariablesSistema As Dictionary(Of String, String)
                    ' The values are read back instead of reusing the fields, so the global value
                    ' and the label show what was actually stored.
                    listaVariablesSistema = getParametrosSistemaDB(New String() {"MES_SEGMENTOS_X_COLABORADOR_VIGENTE", "ANIO_SEGMENTOS_X_COLABORADOR_VIGENTE"})
                    vg_segmentos_competitivos_version_vigente_por_colaborador = listaVariablesSistema("MES_SEGMENTOS_X_COLABORADOR_VIGENTE") & "-" & listaVariablesSistema("ANIO_SEGMENTOS_X_COLABORADOR_VIGENTE")
                    lblAnioMesVigente.Text = "Versión vigente: " + vg_segmentos_competitivos_version_vigente_por_colaborador
                    cerrarP360WaitForm()
                    'Alerta de actualización de parámetros.
                    despliegaAlertaP360(Me, My.Resources.mensaje_procesamientoCorrecto, "Se ha actualizado satisfactoriamente la versión vigente de segmentos competitivos", String.Empty, My.Resources.info_icon32)
                ElseIf response = MsgBoxResult.No Then
                End If
            Else
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "No es posibe efectuar configuración, seleccione una fecha válida", String.Empty, "Informacion")
            End If
        Catch bE As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, bE.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every change of selection in the version combo. It parses the selection, loads its
    ''' rows, and reports the version being worked on. The wait form is closed before the
    ''' confirmation alert.
    ''' </summary>
    Private Sub cmbVersionSegmentosCompetitivosFuerzaVentas_SellOut_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbVersionSegmentosCompetitivosFuerzaVentas.SelectedIndexChanged
        Dim mensaje As String = String.Empty
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
            preparaInformacion()
            mensaje = "Usted está trabajando con la versión de 'Asignación de la Parrilla Promocional': " + v_mesSegmentosxColaborador + "-" + v_anioSegmentosxColaborador
            lblAnioMesSeleccionados.Text = mensaje
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, mensaje, String.Empty, "Informacion")
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Needs the general operator permission. It builds the print document from the grid's
    ''' printable link and opens its preview. The header and footer come from the two area handlers
    ''' below.
    ''' </summary>
    Private Sub btnImprimeInformacionSegmentosCompetitivos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimeInformacionSegmentosCompetitivos.CheckedChanged
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                registraLogConeccionyAccion(vg_usuario, "Impresión cubo o dashboard: Grid configuración asignación de la Parrilla Promocional")
                PrintableComponentLinkGridControlSegmentosxColaborador.CreateDocument()
                PrintableComponentLinkGridControlSegmentosxColaborador.ShowPreview()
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
    ''' The footer combines a title resource, the global implementation value and a web-page
    ''' resource.
    ''' </summary>
    Private Sub PrintableComponentLinkGridControlSegmentosxColaborador_CreateMarginalFooterArea(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLinkGridControlSegmentosxColaborador.CreateMarginalFooterArea
        v_MensajeReporte = My.Resources.recurso_titulo_Pivot_ColaboradoresxSegmento + " - " + vg_laboratorio_implementacion + " - " + My.Resources.recurso_Galteria_paginaWebGalteria
        CreaPiepaginaReportePivots(v_MensajeReporte, e)
    End Sub

    ''' <summary>
    ''' The header shows the version as year/month, the reverse of the month-dash-year order used
    ''' elsewhere in this form.
    ''' </summary>
    Private Sub PrintableComponentLinkGridControlSegmentosxColaborador_CreateMarginalHeaderArea(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLinkGridControlSegmentosxColaborador.CreateMarginalHeaderArea
        v_TituloReporte = My.Resources.recurso_titulo_Pivot_ColaboradoresxSegmento + " Versión: " + v_anioSegmentosxColaborador + "/" + v_mesSegmentosxColaborador + " - " + vg_laboratorio_implementacion
        CreaCabeceraReportePivots(v_TituloReporte, e)
    End Sub

    ''' <summary>
    ''' Fills the year and month of a new grid row with the selected version, so the new row belongs
    ''' to the version on screen. Users without the permission get an alert, and the new row's year
    ''' and month are left unset.
    ''' </summary>
    Private Sub GridViewAsignacionSegmentosFuerzaVentas_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GridViewAsignacionSegmentosFuerzaVentas.InitNewRow
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                Dim vp_anioSegmentosxColaboradorFila As String = v_anioSegmentosxColaborador
                Dim vp_mesSegmentosxColaborador As String = v_mesSegmentosxColaborador
                Dim vp_usuario As String = vg_usuario

                'Asigna dinámicamente los valores del Año y el Mes a la columna en modo edición.
                Dim oView As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
                ' Rows are addressed through the handle the event provides, and columns are looked
                ' up by field name in the view that raised the event.
                Me.GridViewAsignacionSegmentosFuerzaVentas.SetRowCellValue(e.RowHandle, oView.Columns("ANIO"), vp_anioSegmentosxColaboradorFila)
                Me.GridViewAsignacionSegmentosFuerzaVentas.SetRowCellValue(e.RowHandle, oView.Columns("MES"), vp_mesSegmentosxColaborador)
            Else
                'Alerta de actualización de parámetros.
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Rejects a row whose collaborator code or segment code is empty. Both checks always run, so
    ''' both columns can be marked in one pass, and an alert is shown for each failing column.
    ''' </summary>
    Private Sub GridViewSegmentosxColaborador_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridViewAsignacionSegmentosFuerzaVentas.ValidateRow
        Dim view As GridView = CType(sender, GridView)
        Dim columna As DevExpress.XtraGrid.Columns.GridColumn = Nothing
        Dim dataCell As String
        Try
            columna = view.Columns("COD_COLAB")
            ' CStr turns Nothing into an empty string, but a database null makes it throw. The
            ' catch then marks the row invalid against the column last read.
            dataCell = CStr(view.GetRowCellValue(e.RowHandle, columna))
            If String.IsNullOrEmpty(dataCell) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                ' The column error text is the incomplete-data message followed by the column
                ' caption.
                view.SetColumnError(columna, My.Resources.mensaje_informacionIncompleta & columna.Caption)
            End If
            columna = view.Columns("COD_SEG")
            dataCell = CStr(view.GetRowCellValue(e.RowHandle, columna))
            If String.IsNullOrEmpty(dataCell) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(columna, My.Resources.mensaje_informacionIncompleta & columna.Caption)
            End If
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
            e.Valid = False
            view.SetColumnError(columna, My.Resources.mensaje_informacionIncompleta & columna.Caption)
        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Handles data errors of a standard Windows Forms DataGridView. Each context is checked on its
    ''' own and shows its own alert.
    ''' </summary>
    Private Sub errorDatosGrid(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)
        If (e.Context = DataGridViewDataErrorContexts.Commit) Then
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, "Verifique que la información no este incompleta o no sea duplicada.", String.Empty, "Alerta")
        End If
        If (e.Context = DataGridViewDataErrorContexts.CurrentCellChange) Then
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, "Cell change.", String.Empty, "Alerta")
        End If
        If (e.Context = DataGridViewDataErrorContexts.Parsing) Then
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, "Error tipo de Datos.", String.Empty, "Alerta")
        End If

        If (e.Context = DataGridViewDataErrorContexts.LeaveControl) Then
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, "leave control error.", String.Empty, "Alerta")
        End If

        ' For a constraint violation, the row and the cell get error text and the exception is not
        ' rethrown, so the grid keeps running.
        If (TypeOf (e.Exception) Is ConstraintException) Then
            Dim view As DataGridView = CType(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "Un error "
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "Un error"

            e.ThrowException = False
        End If
    End Sub
    ''' <summary>
    ''' Saves grid edits only up to the allowed day of the month. For example, with
    ''' vg_dia_maximo_cambio = 10, day 12 is refused and day 10 is allowed. Yes sends every pending
    ''' change of the dataset to the database, and No discards them.
    ''' </summary>
    Private Sub ToolStripBtnGrabarSegmentosxColaborador_Click(sender As Object, e As EventArgs) Handles ToolStripBtnGrabarSegmentosxColaborador.Click
        Dim response As Integer
        Try
            If vg_day <= vg_dia_maximo_cambio Then
                ' The question is asked first. Validation and EndEdit then commit the current cell
                ' and row into the dataset, so both answers act on the latest edits.
                response = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                Me.Validate()
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                ' EndEdit can raise a ConstraintException for a duplicate row. The general catch
                ' turns that into the duplicate-record alert.
                Me.T_SEGMENTOSXCOLABORADORBindingSource.EndEdit()
                If response = MsgBoxResult.Yes Then
                    ' UpdateAll writes inserts, updates and deletes for all tables in the dataset
                    ' that have adapters.
                    TableAdapterManager.UpdateAll(Me.SegmentosxColaboradorDS)
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " + System.Reflection.MethodBase.GetCurrentMethod().Name)
                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
                ElseIf response = MsgBoxResult.No Then
                    ' Restores every table in the dataset to its last accepted state, which also
                    ' drops new rows.
                    Me.SegmentosxColaboradorDS.RejectChanges()
                End If
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Periodo fecha excedido. El periodo definido para hacer estos cambios ha sido superado(máximo día " & vg_dia_maximo_cambio & " c/mes), Contacte al Administrador ", String.Empty, "Alerta")
            End If
        Catch ex As SqlException
            cerrarP360WaitForm()
            ' SQL errors are passed by number, message and procedure to the shared handler, which
            ' shows them without rethrowing.
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            If (TypeOf ex Is System.Data.ConstraintException) Then
                'Alerta de actualización de parámetros.
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Registro Duplicado. El Representante Seleccionado esta ya asociado al bloque territorial", String.Empty, "Alerta")
            Else
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End If
            ' Any failure other than a SqlException keeps the pending changes too, so the user can
            ' correct them and save again.
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
    ''' <summary>
    ''' Resizes controls through the same helper object that recorded them during the initial load.
    ''' </summary>
    Private Sub frmRepsxLinea_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        ' Redimensiona todos los controles del formulario 
        oRedimensionarP360.ResizeAllControls(Me)
    End Sub
    ''' <summary>
    ''' Takes over Ctrl+V only when no cell editor is open, so pasting inside an editing cell works
    ''' as usual.
    ''' </summary>
    Private Sub GridControlAsignacionSegmentosFuerzaVentas_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles GridControlAsignacionSegmentosFuerzaVentas.ProcessGridKey
        Try
            If Me.GridViewAsignacionSegmentosFuerzaVentas.ActiveEditor Is Nothing AndAlso e.Control AndAlso e.KeyCode = Keys.V Then
                ' Si la celda no está en modo edición y el usuario presiona Ctrl+V, 
                ' habilitación de acceso rápido Ctrl+V
                Dim IndiceColumnasGrid As New Dictionary(Of Integer, String)() From {
                    {0, "COD_COLAB"},
                    {1, "COD_SEG"},
                    {2, "ANIO"},
                    {3, "MES"}
                }
                ' The dictionary maps each clipboard column position to a grid field. Position 0
                ' fills the collaborator code, 1 the segment code, 2 the year and 3 the month.
                PasteDataFromClipboard(Me, Me.GridViewAsignacionSegmentosFuerzaVentas, IndiceColumnasGrid)
                ' Marks the key as handled so the grid does not run its own paste as well.
                e.Handled = True
            End If
        Catch exS As SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, CStr(exS.Number), exS.Message, exS.Procedure)
        Catch ex As Exception
            ' A pasted duplicate raises a ConstraintException, which gets its own duplicate-record
            ' alert.
            If (TypeOf ex Is System.Data.ConstraintException) Then
                'Alerta de actualización de parámetros.
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Registro duplicado, el representante seleccionado está ya asociado con la información", String.Empty, "Alerta")
            Else
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End If
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

End Class
