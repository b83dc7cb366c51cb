' Handles the budget-distribution screen's buttons and mirror-items grid, and builds the page
' headers and footers for the module's printed pivot grids. The three buttons share one gate: the
' OperadorGeneralSistemaFunc permission and non-empty version and target-year selectors. They then
' pass the global plan version and year (vg_plan_version, vg_plan_anio_generado) to database
' routines. The mirror copy saves the edited mirror grid before reloading the distribution tables,
' the refresh button only reloads the application view, and the final button writes the
' distributed plan in full or partial mode. Each of these runs inside a wait form that its Finally
' block closes on every exit path. The print handlers each put a title or footer string into the
' shared v_TituloReporte or v_MensajeReporte field and hand it to the common header or footer
' builder.
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraNavBar
Imports System.Reflection
Imports DevExpress.DataAccess.Excel
Imports DevExpress.Utils
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraScheduler
Imports Pharma360.My.Resources
Imports DevExpress.Office.Utils
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Proceso de presupuestación- Distribución de presupuestación por ciudad- DEFINITIVO"
    ''' <summary>
    ''' Runs the mirror-copy procedure for the global plan version and year, after first saving the
    ''' user's edits to the mirror-items table. It then reloads the distribution percentage tables
    ''' and the undistributed-plan state, and switches to the generation tab so the results are in
    ''' view.
    ''' </summary>
    Private Sub btnCopiaEspejo_SP_DistribuirPresupuesto_Click(sender As Object, e As EventArgs) Handles btnCopiaEspejo_SP_DistribuirPresupuesto.Click
        Try
            'primero valida si tiene permisos para ejecutar el proceso.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                ' The confirmation is asked before the selector check below, so a Yes answer can
                ' still end in the incomplete-data alert. Result holds the MsgBoxResult as an
                ' Integer and is compared with MsgBoxResult.Yes.
                Dim Result As Integer = MsgBox("Esta acción tomará los distributivos porcentuales de los Ítems espejo, y en base a estos generará el distributivo de los Ítems nuevos. Estos se incluirán en el distributivo del Presupuesto, para la versión " & vg_plan_version & " del año " & vg_plan_anio_generado & ". Este proceso no tarda en ejecutar pero es irreversible, desea proceder?", MsgBoxStyle.YesNo, My.Resources.mensaje_procesarInformacion)
                ' Ends any grid edit in progress so the current row reaches the dataset before
                ' either branch runs: the Yes path saves it through the table adapter Update, and
                ' the No path drops it with RejectChanges.
                TCOPIAESPEJOITEMSBindingSource.EndEdit()
                'LOGICA---------------------------------------------------------
                If Result = MsgBoxResult.Yes Then
                    ' Requires text in the selectors, but the procedures below receive the global
                    ' plan variables rather than these control texts, so this tests that a
                    ' selection was made, not the values actually passed.
                    If String.IsNullOrEmpty(ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto.Text) Or String.IsNullOrEmpty(cmb_versionPLANBaseSP_DistribuirPresupuesto.Text) Or String.IsNullOrEmpty(cmb_versionPLANBaseSP_DistribuirPresupuesto.Text) Then
                        despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Datos Incompletos. Debe seleccionar todos los Datos [Plan Rotacion/Venta] [Año Base] [Año a generar Plan] y para realizar el proceso de ejecución")
                        Exit Sub
                    End If

                    ' Opened only after validation passes; the explicit close further down and the
                    ' Finally block both close it.
                    abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                    'confirmacion de copiaespejo
                    T_COPIAESPEJO_ITEMSTableAdapter.Update(DS_CopiaEspejo_Items)

                    'confirma guardado en código
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodBase.GetCurrentMethod().Name)
                    'ejecuta procedimiento de copia espejo
                    DB_CopiaEspejo_SP_DistribuirPresupuesto(vg_plan_version, vg_plan_anio_generado)

                    'refrescar variables
                    'refresca el estado del presupuesto y porcentajes de distribución
                    Me.T_porcentajes_distribucion_region_ciudadTableAdapter.Fill(Me.DS_T_porcentajes_distribucion_region_ciudad.T_porcentajes_distribucion_region_ciudad, vg_plan_anio_generado, vg_plan_version)

                    'refresca la distribucion
                    Me.V_porcentajes_distribucionTableAdapter.Fill(Me.DS_V_porcentajes_distribucion.V_porcentajes_distribucion, vg_plan_anio_generado, vg_plan_version)
                    'refresca el estado del presupuesto y porcentajes de distribución
                    refrescaPlanNoDistribuido()
                    'habilita el tabpage de distribucion
                    xtb_GeneradorDistribucion.SelectedTabPage = xtp_GeneraDistribucion

                    ' This second log entry comes after the procedure and every reload, so it is
                    ' written only when all of them succeeded; an exception anywhere above skips
                    ' it and goes to the catch blocks.
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de copia espejo items presupuestación: " & _
                                                "Versión:" & vg_plan_version & ", año:" & vg_plan_anio_generado.ToString & System.Reflection.MethodBase.GetCurrentMethod().Name)
                    Me.Focus()
                    ' Closed before the success alert so the alert appears without the wait form;
                    ' Finally calls the close again.
                    cerrarP360WaitForm()
                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, My.Resources.mensaje_procesamientoCorrectoInformacion, , "Informacion")

                Else
                    ' Declining discards every pending change in DS_CopiaEspejo_Items, including
                    ' the row that EndEdit just committed, so the grid returns to its last saved
                    ' state.
                    DS_CopiaEspejo_Items.RejectChanges()
                    despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"))
                    Exit Sub
                End If
            Else
                'si el usuario no tine permiso de administracion del sistema no podra realizar la actualizacion
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"))
                Exit Sub
            End If
        Catch ex As BusinessP360Exception
            ' Business errors carry their own user-facing text in errorP360Mensaje; any other
            ' exception is turned into text by LeeExcepcion. Both paths close the wait form before
            ' showing the alert.
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, , "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), , "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Reloads only the application-percentage view for the global year and version. It writes
    ''' nothing to the database, so no confirmation is asked, only the permission and the two
    ''' selectors.
    ''' </summary>
    Private Sub btnrefrescarAplicacionSP_DistribuirPresupuesto_Click(sender As Object, e As EventArgs) Handles btnRefrescarAplicacionSP_DistribuirPresupuesto.Click
        Try
            'primero valida si tiene permisos para ejecutar el proceso.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                'Antes de iniciar el proceso valida que los controles de datos necesarios esten seleccionados
                '-si no estan los alerta y deja listo para q la persona los inicialice 
                If String.IsNullOrEmpty(cmb_versionPLANBaseSP_DistribuirPresupuesto.Text) Or String.IsNullOrEmpty(ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto.Text) Then
                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_seleccionarDatosEjecucionProceso, "Seleccione los datos 'Histórico base para generar presupuesto' y 'Generar presupuesto para año', para proseguir")
                    Exit Sub
                End If
                ' The view is filled while the wait form is up; the form is closed explicitly
                ' before Exit Sub, and Finally closes it again if Fill throws.
                abrirP360WaitForm("Preparando la información de distribución ...")
                Me.Focus()
                ' refresca la tabla de distribucion
                Me.V_APP_aplicacion_porcentajes_distribucionTableAdapter.Fill(Me.DS_v_APP_aplicacion_porcentajes_distribucion.v_APP_aplicacion_porcentajes_distribucion, vg_plan_anio_generado, vg_plan_version)

                cerrarP360WaitForm()
                Exit Sub
            Else
                'si el usuario no tine permiso de administracion del sistema no podra realizar la actualizacion
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"))
                Exit Sub
            End If

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), , "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Saves the distributed plan as the definitive budget for the global plan version and year
    ''' through DB_GrabaPlanDistribuido, in the full or partial mode chosen by the toggle switch. A
    ''' BusinessP360Exception with code 50000 also runs the integral consistency check and opens its
    ''' results form when alerts are found.
    ''' </summary>
    Private Sub btnProcesaResultadosDistribucionaPlan_Click(sender As Object, e As EventArgs) Handles btnProcesaResultadosDefinitivosDistribucionaPlan.Click
        Try
            Dim Result As Integer
            Dim mensaje As String = ""
            ' Starts as full mode, but one of the toggle branches below always overwrites it
            ' before it is used.
            Dim modaliadCompleta As Boolean = True

            'primero valida si tiene permisos para ejecutar el proceso.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                'Antes de iniciar el proceso valida que los controles de datos necesarios esten seleccionados
                '-si no estan los alerta y deja listo para q la persona los inicialice 
                If String.IsNullOrEmpty(cmb_versionPLANBaseSP_DistribuirPresupuesto.Text) Or String.IsNullOrEmpty(ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto.Text) Then
                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_seleccionarDatosEjecucionProceso, "Seleccione los datos 'Histórico base para generar presupuesto' y 'Generar presupuesto para año', para proseguir")
                    Exit Sub
                End If

                'PREPARACION DEL CONTEXTO DE EJECUCION
                If ToggleSwitchModalidadCargaPresupuesto.IsOn Then
                    ' Toggle on selects full mode; the prompt says the whole budget for this
                    ' version and year is replaced.
                    modaliadCompleta = True
                    mensaje = "Esta acción remplazará totalmente el presupuesto de " & vg_plan_version & " del año " & vg_plan_anio_generado & ". ¿Desea proceder?"
                Else
                    ' Toggle off selects partial mode; the prompt says only the existing lines
                    ' being updated are replaced and the others are kept. The flag reaches
                    ' DB_GrabaPlanDistribuido as its third argument.
                    modaliadCompleta = False
                    mensaje = "Esta acción remplazará las líneas del presupuesto existentes para " & vg_plan_version & " del año " & vg_plan_anio_generado & ", respetando las líneas de presupuesto que no se están actualizando. ¿Desea proceder?"
                End If

                ' The prompt text depends on the mode, so the user confirms the specific kind of
                ' replacement. Any answer other than Yes leaves the method without writing
                ' anything.
                Result = MsgBox(mensaje, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                If Result = MsgBoxResult.Yes Then

                    'valida que el registro sea diferente
                    'controles NULOS

                    '---------------------DATOS PRINCIPALES CABECERA MAESTRA---------------------------------
                    If String.IsNullOrEmpty(ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto.Text) Or String.IsNullOrEmpty(cmb_versionPLANBaseSP_DistribuirPresupuesto.Text) Then
                        ' The selectors are checked again after confirmation and before the wait
                        ' form opens.
                        despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Datos Incompletos. Debe seleccionar todos los Datos [Plan Rotacion/Venta] [Año Base] [Año a generar Plan] y para realizar el proceso de ejecución")
                        Exit Sub
                    End If

                    abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                    'proceso de grabado
                    DB_GrabaPlanDistribuido(vg_plan_version, vg_plan_anio_generado, modaliadCompleta)
                    'confirma guardado en código
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de definitivo de presupuesto: " & _
                                                "Versión:" & vg_plan_version & ", año:" & vg_plan_anio_generado.ToString & System.Reflection.MethodBase.GetCurrentMethod().Name)

                    ' The wait form is closed before the success alert; Finally repeats the close.
                    Me.Focus()
                    cerrarP360WaitForm()

                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, My.Resources.mensaje_procesamientoCorrectoInformacion, , "Informacion")

                End If
            Else
                'si el usuario no tine permiso de administracion del sistema no podra realizar la actualizacion
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"))
                Exit Sub
            End If


        Catch ex As BusinessP360Exception
            ' Code 50000 is the only case routed to the consistency check.
            ' DB_ValidaConsistenciaIntegralInformacion is called with 0 and the
            ' VALIDACION_PRESUPUESTO_P360 key and returns an alert count: a count of 3, for
            ' example, opens the validation form, while 0 opens nothing. Either way, execution
            ' continues to the generic error alert below.
            If CInt(ex.errorP360Code) = 50000 Then
                Try
                    Dim alertas As Integer
                    alertas = DB_ValidaConsistenciaIntegralInformacion(0, "VALIDACION_PRESUPUESTO_P360")
                    If alertas > 0 Then
                        ' Uses the form's default instance. It is shown first, then given this
                        ' title, a red border and fully expanded groups, and its refresh button is
                        ' hidden, so the user cannot refresh the list from that form.
                        frmValidaConsistenciaIntegralInformacion.Show()
                        frmValidaConsistenciaIntegralInformacion.Text = "Utilitario para validación integral y quality assurance QA de la información plataforma P360° (PROCESOS DE PRESUPUESTO)"
                        frmValidaConsistenciaIntegralInformacion.Appearance.BorderColor = Color.Red
                        frmValidaConsistenciaIntegralInformacion.GridView_ValidacionIntegralInformacion.ExpandAllGroups()
                        frmValidaConsistenciaIntegralInformacion.btnRefrescar.Visible = False
                    Else

                    End If

                Catch exb As BusinessP360Exception
                    ' Failures in the check itself are reported here and do not replace the
                    ' original error, which is still shown after this block.
                    cerrarP360WaitForm()
                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, exb.errorP360Mensaje, , "error")
                Catch exc As Exception
                    cerrarP360WaitForm()
                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(exc), , "Error")
                End Try
            End If
            ' Reached for every business error, code 50000 or not, so the original message is
            ' always shown, after the validation form when that form opens.
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, , "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), , "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub


    ''' <summary>
    ''' Pre-fills the anio and PLAN columns of a new mirror-item row with the global year and
    ''' version, so rows added through the grid are tied to the plan being processed. Without the
    ''' permission an alert is shown and the values are not set.
    ''' </summary>
    Private Sub GridView_ItemsEspejo_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GridView_ItemsEspejo.InitNewRow
        Try
            'valida el que el usuario tenga permisos
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                'columna vacia
                'llena las variables de preinicializacion de componentes no nulos
                abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)
                ' Columns are looked up by field name on the sender view while values are written
                ' through GridView_ItemsEspejo; the handler is wired only to that grid, so both
                ' refer to the same view.
                Dim gv As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
                GridView_ItemsEspejo.SetRowCellValue(e.RowHandle, gv.Columns("anio"), vg_plan_anio_generado)
                GridView_ItemsEspejo.SetRowCellValue(e.RowHandle, gv.Columns("PLAN"), vg_plan_version)
                cerrarP360WaitForm()
                Exit Sub
            Else
                'si el usuario no tine permiso 
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"))
                Exit Sub
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), , "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Marks a mirror-item row invalid while either selector is empty, so the row cannot be
    ''' accepted, and attaches the message to the anio column. With both selectors filled, the row
    ''' passes and the empty Else branch does nothing.
    ''' </summary>
    Private Sub GridView_ItemsEspejo_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridView_ItemsEspejo.ValidateRow
        If String.IsNullOrEmpty(ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto.Text) Or String.IsNullOrEmpty(cmb_versionPLANBaseSP_DistribuirPresupuesto.Text) Then
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
            e.Valid = False
            view.SetColumnError(view.Columns("anio"), "Debe seleccionar todos los Datos [Plan Rotacion/Venta] [Año Base] [Año a generar Plan] y para realizar el proceso de ejecución")
            Exit Sub
        Else
        End If
    End Sub

#End Region


#Region "Programador de impresión de PivotViews,Grid y charts del módulo"
    ''' <summary>
    ''' Each header handler joins a title resource and vg_laboratorio_implementacion with " - ", so
    ''' a title T and laboratory L print as "T - L". The result is kept in the shared
    ''' v_TituloReporte before CreaCabeceraReportePivots receives it.
    ''' </summary>
    Private Sub PrintableComponentLink_PivotGridControl_RotacionTemp_CreateMarginalHeaderArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink_PivotGridControl_RotacionTemp.CreateMarginalHeaderArea
        v_TituloReporte = recurso_titulo_Pivot_ControlRotacion & " - " & vg_laboratorio_implementacion
        CreaCabeceraReportePivots(v_TituloReporte, e)
    End Sub

    ''' <summary>
    ''' Footers have three parts joined by " - ": the message resource, the laboratory and the
    ''' web-page resource. v_MensajeReporte is overwritten on every call, so it holds only the most
    ''' recently built text.
    ''' </summary>
    Private Sub PrintableComponentLink_PivotGridControl_RotacionTemp_CreateMarginalFooterArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink_PivotGridControl_RotacionTemp.CreateMarginalFooterArea
        v_MensajeReporte = recurso_mensaje_Pivot_ControlRotacion & " - " & vg_laboratorio_implementacion & " - " & recurso_Galteria_paginaWebGalteria
        CreaPiepaginaReportePivots(v_MensajeReporte, e)
    End Sub


    ''' <summary>
    ''' Preliminary-results pivot of the distribution process; it follows the same header pattern
    ''' with its own title resource.
    ''' </summary>
    Private Sub PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosPreliminares_CreateMarginalHeaderArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosPreliminares.CreateMarginalHeaderArea
        v_TituloReporte = recurso_titulo_Pivot_SP_DistribuirPresupuesto & " - " & vg_laboratorio_implementacion
        CreaCabeceraReportePivots(v_TituloReporte, e)
    End Sub

    Private Sub PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosPreliminares_CreateMarginalFooterArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosPreliminares.CreateMarginalFooterArea
        v_MensajeReporte = recurso_mensaje_Pivot_SP_DistribuirPresupuesto & " - " & vg_laboratorio_implementacion & " - " & recurso_Galteria_paginaWebGalteria
        CreaPiepaginaReportePivots(v_MensajeReporte, e)
    End Sub


    ''' <summary>
    ''' The adjustment pivot uses the AjusteSP_DistribuirPresupuesto resources for both header and
    ''' footer.
    ''' </summary>
    Private Sub PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_Ajuste_CreateMarginalHeaderArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_Ajuste.CreateMarginalHeaderArea
        v_TituloReporte = recurso_titulo_Pivot_AjusteSP_DistribuirPresupuesto & " - " & vg_laboratorio_implementacion
        CreaCabeceraReportePivots(v_TituloReporte, e)
    End Sub

    Private Sub PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_Ajuste_CreateMarginalFooterArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_Ajuste.CreateMarginalFooterArea
        v_MensajeReporte = recurso_mensaje_Pivot_AjusteSP_DistribuirPresupuesto & " - " & vg_laboratorio_implementacion & " - " & recurso_Galteria_paginaWebGalteria
        CreaPiepaginaReportePivots(v_MensajeReporte, e)
    End Sub


    ''' <summary>
    ''' The prescription-audit pivot uses the RX resource pair.
    ''' </summary>
    Private Sub PrintableComponentLink_PivotGridControl_AuditoriaPrescripcionesFACT_CreateMarginalHeaderArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink_PivotGridControl_AuditoriaPrescripcionesFACT.CreateMarginalHeaderArea
        v_TituloReporte = recurso_titulo_Pivot_RX & " - " & vg_laboratorio_implementacion
        CreaCabeceraReportePivots(v_TituloReporte, e)
    End Sub

    Private Sub PrintableComponentLink_PivotGridControl_AuditoriaPrescripcionesFACT_CreateMarginalFooterArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink_PivotGridControl_AuditoriaPrescripcionesFACT.CreateMarginalFooterArea
        v_MensajeReporte = recurso_mensaje_Pivot_RX & " - " & vg_laboratorio_implementacion & " - " & recurso_Galteria_paginaWebGalteria
        CreaPiepaginaReportePivots(v_MensajeReporte, e)
    End Sub

    Private Sub PrintableComponentLink_PivotGridControl_AuditoriaMercadoFACT_CreateMarginalHeaderArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink_PivotGridControl_AuditoriaMercadoFACT.CreateMarginalHeaderArea
        ' This header uses recurso_titulo_Pivot_DDD and its footer uses recurso_mensaje_Pivot_DDD.
        v_TituloReporte = recurso_titulo_Pivot_DDD & " - " & vg_laboratorio_implementacion
        CreaCabeceraReportePivots(v_TituloReporte, e)
    End Sub

    Private Sub PrintableComponentLink_PivotGridControl_AuditoriaMercadoFACT_CreateMarginalFooterArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink_PivotGridControl_AuditoriaMercadoFACT.CreateMarginalFooterArea
        v_MensajeReporte = recurso_mensaje_Pivot_DDD & " - " & vg_laboratorio_implementacion & " - " & recurso_Galteria_paginaWebGalteria
        CreaPiepaginaReportePivots(v_MensajeReporte, e)
    End Sub


    ''' <summary>
    ''' The plan pivot uses the PLAN resource pair for its header and footer.
    ''' </summary>
    Private Sub PrintableComponentLink_PivotGridControl_Plan_CreateMarginalHeaderArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink_PivotGridControl_Plan.CreateMarginalHeaderArea
        v_TituloReporte = recurso_titulo_Pivot_PLAN & " - " & vg_laboratorio_implementacion
        CreaCabeceraReportePivots(v_TituloReporte, e)
    End Sub

    Private Sub PrintableComponentLink_PivotGridControl_Plan_CreateMarginalFooterArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink_PivotGridControl_Plan.CreateMarginalFooterArea
        v_MensajeReporte = recurso_mensaje_Pivot_PLAN & " - " & vg_laboratorio_implementacion & " - " & recurso_Galteria_paginaWebGalteria
        CreaPiepaginaReportePivots(v_MensajeReporte, e)
    End Sub

    ''' <summary>
    ''' The sales pivot uses the Ventas resource pair.
    ''' </summary>
    Private Sub PrintableComponentLink_PivotGridControl_VentasFACT_CreateMarginalHeaderArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink_PivotGridControl_VentasFACT.CreateMarginalHeaderArea
        v_TituloReporte = recurso_titulo_Pivot_Ventas & " - " & vg_laboratorio_implementacion
        CreaCabeceraReportePivots(v_TituloReporte, e)
    End Sub

    Private Sub PrintableComponentLink_PivotGridControl_VentasFACT_CreateMarginalFooterArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink_PivotGridControl_VentasFACT.CreateMarginalFooterArea
        v_MensajeReporte = recurso_mensaje_Pivot_Ventas & " - " & vg_laboratorio_implementacion & " - " & recurso_Galteria_paginaWebGalteria
        CreaPiepaginaReportePivots(v_MensajeReporte, e)
    End Sub


    ''' <summary>
    ''' The rotation pivot uses the Rotacion resource pair; the RotacionTemp handlers above use a
    ''' separate ControlRotacion pair.
    ''' </summary>
    Private Sub PrintableComponentLink_PivotGridControl_RotacionFACT_CreateMarginalHeaderArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink_PivotGridControl_RotacionFACT.CreateMarginalHeaderArea
        v_TituloReporte = recurso_titulo_Pivot_Rotacion & " - " & vg_laboratorio_implementacion
        CreaCabeceraReportePivots(v_TituloReporte, e)
    End Sub

    Private Sub PrintableComponentLink_PivotGridControl_RotacionFACT_CreateMarginalFooterArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink_PivotGridControl_RotacionFACT.CreateMarginalFooterArea
        v_MensajeReporte = recurso_mensaje_Pivot_Rotacion & " - " & vg_laboratorio_implementacion & " - " & recurso_Galteria_paginaWebGalteria
        CreaPiepaginaReportePivots(v_MensajeReporte, e)
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only when it is attached to a link at runtime. It builds
    ''' the header in v_MensajeReporte, the field the footer handler also writes, and passes it
    ''' straight on, so the builder receives the text built in this call.
    ''' </summary>
    Private Sub CompositeLink_DashboardVentas_CreateMarginalHeaderArea(sender As Object, e As CreateAreaEventArgs)     'ES UN TITULO PARA CADA PAGINA DEL REPORTE
        v_MensajeReporte = recurso_titulo_DashboardVentas & " - " & vg_laboratorio_implementacion
        CreaCabeceraReportePivots(v_MensajeReporte, e)
    End Sub

    ''' <summary>
    ''' Footer for the same dashboard link, also without a Handles clause, using the same three-part
    ''' layout as the pivot footers.
    ''' </summary>
    Private Sub CompositeLink_DashboardVentas_CreateMarginalFooterArea(sender As Object, e As CreateAreaEventArgs)
        v_MensajeReporte = recurso_mensaje_DashboardVentas & " - " & vg_laboratorio_implementacion & " - " & recurso_Galteria_paginaWebGalteria
        CreaPiepaginaReportePivots(v_MensajeReporte, e)
    End Sub


    ''' <summary>
    ''' The applied-results pivot uses the AplicacionPlan title resource.
    ''' </summary>
    Private Sub PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar_CreateMarginalHeaderArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar.CreateMarginalHeaderArea
        v_TituloReporte = recurso_titulo_Pivot_AplicacionPlan & " - " & vg_laboratorio_implementacion
        CreaCabeceraReportePivots(v_TituloReporte, e)
    End Sub

    ''' <summary>
    ''' Footer for the applied-results pivot, built with the AplicacionPlan message resource in the
    ''' three-part layout.
    ''' </summary>
    Private Sub PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar_CreateMarginalFooterArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar.CreateMarginalFooterArea
        v_MensajeReporte = recurso_mensaje_Pivot_AplicacionPlan & " - " & vg_laboratorio_implementacion & " - " & recurso_Galteria_paginaWebGalteria
        CreaPiepaginaReportePivots(v_MensajeReporte, e)
    End Sub


#End Region



End Class
