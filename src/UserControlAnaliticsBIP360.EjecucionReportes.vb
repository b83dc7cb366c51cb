' Runs the report the user picked on the analytics control. The button handler first validates the
' filter selections, then checks the operator permission and a sales-load-in-progress flag in the
' database. It then records the chosen filters in a token-tagged filter table and in module-level
' strings (quoted region and line codes, display labels, the campaign code, the collaborator
' array) before handing off to ejecutaReporteCrystaloDevexpress. The helpers below show or hide
' all filter controls together, and check or uncheck every line or region. The wait form opened
' mid-handler is closed on every exit by the Finally block.
Imports System.Data.SqlClient
Imports System.Linq
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraNavBar.ViewInfo
Imports DevExpress.DataAccess.Sql
Imports DevExpress.DataAccess
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPrinting
Imports Newtonsoft.Json
Imports DevExpress.Office.Utils
Imports DevExpress.XtraPivotGrid.ConditionalFormatting
Imports DevExpress.CodeParser
Imports DevExpress.XtraWizard
Imports DevExpress.ClipboardSource.SpreadsheetML
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.XtraRichEdit.Utils
Imports DevExpress.Data.Browsing
Imports DevExpress.Data.Browsing.Design
Imports DevExpress.XtraLayout.Customization
Imports DevExpress.XtraRichEdit.Import.Html
Imports System.Text
Imports System.Web
Imports DevExpress.DataProcessing.InMemoryDataProcessor
Imports System.Security.Cryptography
Imports DevExpress.CodeParser.Preprocessor
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Tab
Imports DevExpress.XtraTab
Imports DevExpress.Office.PInvoke
Imports DevExpress.Spreadsheet
Imports DevExpress.ClipboardSource.SpreadsheetML.Utils
Imports System.Reflection
Imports Seguridad

Partial Public Class UserControlAnaliticsBIP360
    Inherits DevExpress.XtraEditors.XtraUserControl


#Region "Reportes"

#Region "Botones Control"

    ''' <summary>
    ''' Each check runs before the wait form opens, and each failure shows an alert and returns.
    ''' Only the missing file version uses despliegaAlertaP360 without a message box.
    ''' </summary>
    Private Sub btnCentralEjecucionReportes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCentralEjecucionReportes.Click
        Try
            Dim v_enviarEmail As Boolean

            If String.IsNullOrEmpty(Me.cmbVersionFicheroMedico_RX.Text) Then
                Call despliegaAlertaP360(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, My.Resources.mensaje_seleccionarDatosEjecucionProceso, String.Empty, My.Resources.warning_icon32)
                Exit Sub
            End If

            If String.IsNullOrEmpty(Me.ComboBox_fechaCorteInicio_Reportes.Text) Then
                Call despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_alertaEjecucionProceso, My.Resources.recurso_mensaje_Reportes_SeleccionFechaCorte, String.Empty, "Alerta")
                Exit Sub
            End If

            ' A list demands a checked item only while it is Enabled. Lists disabled by
            ' HabilitaDesHabilitaTodosLoscomponentesReportesBI therefore never block a run.
            If Me.ListBox_LineasNegocio_Reportes.Enabled And Me.ListBox_LineasNegocio_Reportes.CheckedItems.Count = 0 Then
                Call despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_alertaEjecucionProceso, My.Resources.recurso_mensaje_Reportes_SeleccionLineas, String.Empty, "Alerta")
                Exit Sub
            End If

            If Me.ListBox_Regiones_Reportes.Enabled And Me.ListBox_Regiones_Reportes.CheckedItems.Count = 0 Then
                Call despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_alertaEjecucionProceso, My.Resources.recurso_mensaje_Reportes_SeleccionRegiones, String.Empty, "Alerta")
                Exit Sub
            End If

            If Me.ListBox_CampanasMedicas_Reportes.Enabled And Me.ListBox_CampanasMedicas_Reportes.CheckedItems.Count = 0 Then
                Call despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_alertaEjecucionProceso, My.Resources.recurso_mensaje_Reportes_SeleccionCampanas, String.Empty, "Alerta")
                Exit Sub
            End If

            ' Sending mail needs at least one recipient chosen in the collaborators list.
            If Me.CheckBox_enviaMail_Reportes.Checked And Me.ListBox_ColaboradoresContactosNotificaciones.CheckedItems.Count = 0 Then
                Call despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_alertaEjecucionProceso, My.Resources.recurso_mensaje_Reportes_SeleccionColaboradores, String.Empty, "Alerta")
                Exit Sub
            End If

            ' These four commission reports need a collaborator even when mail is off. And/Or here
            ' do not short-circuit, so every comparison is evaluated.
            If ListBox_ColaboradoresContactosNotificaciones.CheckedItems.Count = 0 And
               (vg_reporte_reportes_p360 = My.Resources.recurso_reporte_ModeloNORREFENComisionesRXxColaborador_nombre Or
               vg_reporte_reportes_p360 = My.Resources.recurso_reporte_ModeloNORREFENComisionesMDOxColaborador_nombre Or
               vg_reporte_reportes_p360 = My.Resources.recurso_reporte_ModeloNORREFENComisionesVentasxColaborador_nombre Or
               vg_reporte_reportes_p360 = My.Resources.recurso_reporte_ComisionesColaborador_nombre) Then

                Call despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_alertaEjecucionProceso, My.Resources.recurso_mensaje_Reportes_SeleccionColaboradores, String.Empty, "Alerta")
                Exit Sub

            End If

            ' From this point on, any Exit Sub or exception still reaches Finally, which closes
            ' the wait form. On success cerrarP360WaitForm is called up to three times, so it must
            ' tolerate an already closed form.
            Call despliegaAlertaP360(oFormularioContenedor, My.Resources.mensaje_alertaEjecucionReportes, My.Resources.mensaje_alertaEjecucionReportesDetalle, String.Empty, My.Resources.Reportes_32)
            abrirP360WaitForm(My.Resources.mensaje_estructurandoReporteBI)

            v_enviarEmail = False
            v_enviarEmail = Me.CheckBox_enviaMail_Reportes.Checked

            ' The end date is not validated and is stored as typed, even when empty. Both dates
            ' are also passed to ejecutaReporteCrystaloDevexpress below.
            vg_reporte_bi_fecha_corte_inicio = Me.ComboBox_fechaCorteInicio_Reportes.Text
            vg_reporte_bi_fecha_corte_fin = Me.ComboBox_fechaCorteFin_Reportes.Text

            ' If the combo has text but no selected item, oLista is Nothing. Reading ID then
            ' throws, and the generic Catch shows that error.
            Dim oLista As ListadeItems = Me.cmbVersionFicheroMedico_RX.SelectedItem()
            vg_reporte_bi_codFichero = oLista.ID

            ' Everything past this point, including the load-flag check, runs only for users
            ' holding this permission. Others get the message in the Else branch.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                Call registraLogConeccionyAccion(vg_usuario, "Ejecución general de reportes: " & vg_reporte_reportes_p360)

                vg_ventas_carga_procesando = False

                Dim vTablacontrlcargas As DataTable

                ' Reads only the first row, and isnull turns a NULL flag into 0. The value's text
                ' ("0"/"1" or "False"/"True") is converted to Boolean by VB on assignment. With no
                ' rows the flag stays False and the run continues.
                vTablacontrlcargas = ObtieneDatosComoDataSource("SELECT top 1 isnull(PROCESANDO,0) procesando FROM T_CONTROLCARGAVENTAS")
                If vTablacontrlcargas.Rows.Count = 1 Then
                    vg_ventas_carga_procesando = vTablacontrlcargas.Rows(0).Item("procesando").ToString()
                End If

                If vg_ventas_carga_procesando = True Then
                    despliegaAlertaP360yMessageBox(oFormularioContenedor, "Operación restringida este instante", My.Resources.mensaje_procesamientoCargasVentas, String.Empty, "Alerta")
                    ' This Exit Sub, like the early returns below, still passes through
                    ' Finally, which closes the wait form opened above.
                    Exit Sub
                End If

                ' The Excel dashboard and the B2B form leave here without registering filters or
                ' showing the success alert. The dashboard path is read from the system parameter
                ' DashboardVentas1.
                If vg_tipo_reporte_reportes_p360 = "Excel" And vg_reporte_reportes_p360 = My.Resources.recurso_reporte_DashboardExcel1_nombre Then
                    Dim oParameters = getParametrosSistemaDB({"DashboardVentas1"})
                    OpenExcelDashboard(oParameters.Item("DashboardVentas1"), "DASH")
                    Exit Sub
                End If

                If vg_tipo_reporte_reportes_p360 = "Formulario" And vg_reporte_reportes_p360 = My.Resources.recurso_reporte_GeneraInformacionB2B Then 'B2B
                    frmB2BInfoDesigner.Show()
                    Exit Sub
                End If

                ' One random token per run. Every filter row registered below carries it, so this
                ' run's criteria can be told apart.
                Dim vTokenCriteriosBusqueda = randomToken()

                'Registrar los filtros comúnes
                tablaFiltrosSeleccionadosenUserControlAnaliticsBIP360 = crearTablaFiltroReportes()
                ' The filter table is rebuilt on each run, so filters from an earlier click never
                ' carry over. Lines and regions are registered for every report.
                registraCampoenTablaFiltroReportesDesdeComboListBOX(vTokenCriteriosBusqueda, "cod_linea", tablaFiltrosSeleccionadosenUserControlAnaliticsBIP360, Me.ListBox_LineasNegocio_Reportes, "COD_LINEA")
                registraCampoenTablaFiltroReportesDesdeComboListBOX(vTokenCriteriosBusqueda, "region", tablaFiltrosSeleccionadosenUserControlAnaliticsBIP360, Me.ListBox_Regiones_Reportes, "REGION")

                ' Collaborator codes are registered as cod_rep only for these four reports. The
                ' other commission reports still require a collaborator but do not filter on it
                ' here.
                If vg_reporte_reportes_p360 = My.Resources.recurso_reporte_FuerzaVentasPanelProductos_nombre Or vg_reporte_reportes_p360 = My.Resources.recurso_reporte_FuerzaVentasPanelProductos_sinDDD_nombre Or vg_reporte_reportes_p360 = My.Resources.recurso_reporte_ProductividadRecetaria_nombre Or vg_reporte_reportes_p360 = My.Resources.recurso_reporte_ComisionesColaborador_nombre Then
                    registraCampoenTablaFiltroReportesDesdeComboListBOX(vTokenCriteriosBusqueda, "cod_rep", tablaFiltrosSeleccionadosenUserControlAnaliticsBIP360, Me.ListBox_ColaboradoresContactosNotificaciones, "CODIGO")
                End If

                ' The campaign filter is registered only for the prescription productivity report.
                If vg_reporte_reportes_p360 = My.Resources.recurso_reporte_ProductividadRecetaria_nombre Then
                    registraCampoenTablaFiltroReportesDesdeComboListBOX(vTokenCriteriosBusqueda, "codigo_campana", tablaFiltrosSeleccionadosenUserControlAnaliticsBIP360, Me.ListBox_CampanasMedicas_Reportes, "codigo_campana")
                End If

                'Obtiene codigos de las Regiones
                vg_region_ReportesP360 = String.Empty
                vg_etiquetaRegiones_ReportesP360 = String.Empty
                ' Builds two strings from the checked regions. For checked N1 and S2,
                ' vg_region_ReportesP360 becomes 'N1','S2' after TrimEnd, and the label becomes
                ' "Regiones: N1,S2". With none checked, the code string is empty and the label is
                ' just "Regiones: ".
                For Each Item As DataRowView In Me.ListBox_Regiones_Reportes.CheckedItems
                    vg_region_ReportesP360 = vg_region_ReportesP360 & "'" & Item("REGION").ToString() & "'" & ","
                    vg_etiquetaRegiones_ReportesP360 = vg_etiquetaRegiones_ReportesP360 & "," & Item("REGION").ToString()
                Next
                vg_etiquetaRegiones_ReportesP360 = vg_etiquetaRegiones_ReportesP360.TrimStart(",")
                vg_etiquetaRegiones_ReportesP360 = "Regiones: " & vg_etiquetaRegiones_ReportesP360
                vg_region_ReportesP360 = vg_region_ReportesP360.TrimEnd(",")

                'Se almacenan los elementos seleccionados en la grilla de LÍNEAS
                vg_etiquetaLineas_ReportesP360 = String.Empty
                ' The label uses the LINEA column, while the code list below uses COD_LINEA. Both
                ' read the same checked items.
                For Each Item As DataRowView In Me.ListBox_LineasNegocio_Reportes.CheckedItems
                    vg_etiquetaLineas_ReportesP360 = vg_etiquetaLineas_ReportesP360 & "," & Item("LINEA").ToString()
                Next
                vg_etiquetaLineas_ReportesP360 = vg_etiquetaLineas_ReportesP360.TrimStart(",")
                vg_etiquetaLineas_ReportesP360 = "Líneas:    " & vg_etiquetaLineas_ReportesP360

                vg_codigosLineas_ReportesP360 = String.Empty
                ' The comma goes before each item and is trimmed from the start, so L1 and L2 give
                ' 'L1','L2'. That matches the format of the region string.
                For Each Item As DataRowView In Me.ListBox_LineasNegocio_Reportes.CheckedItems
                    vg_codigosLineas_ReportesP360 = vg_codigosLineas_ReportesP360 & "," & "'" & Item("COD_LINEA").ToString() & "'"
                Next
                vg_codigosLineas_ReportesP360 = vg_codigosLineas_ReportesP360.TrimStart(",")

                'obtiene el codigo de la campana
                vg_codigo_campana_ReportesP360 = String.Empty
                ' Each pass overwrites the value, so only the code of the last item in
                ' CheckedItems is kept. The value is unquoted, unlike the region and line strings.
                For Each Item As DataRowView In Me.ListBox_CampanasMedicas_Reportes.CheckedItems
                    vg_codigo_campana_ReportesP360 = Item("codigo_campana").ToString()
                Next
                vg_codigo_campana_ReportesP360 = vg_codigo_campana_ReportesP360.TrimStart(",")

                ' Start timestamp for this run, taken after all filters are collected.
                vg_fecha_inicio = Now()

                ' The recipient array is filled only while the collaborators list is visible.
                ' Otherwise it is cleared to Nothing so a previous run's recipients are not
                ' reused.
                If Me.ListBox_ColaboradoresContactosNotificaciones.Visible Then
                    vg_array_colaboradoresaenviarmail = llenaArreglocodigosRepresentantesEnvioMail(Me.ListBox_ColaboradoresContactosNotificaciones)
                Else
                    vg_array_colaboradoresaenviarmail = Nothing
                End If

                ' Hands the checked-lines list to llenaArregloLineasaGraficar, after the line
                ' filters above are already recorded.
                llenaArregloLineasaGraficar(Me.ListBox_LineasNegocio_Reportes)

                ' Report type and name come from module-level selections. The dates, the period
                ' text and the mail flag come from this form.
                Call ejecutaReporteCrystaloDevexpress(vg_tipo_reporte_reportes_p360, vg_reporte_reportes_p360, vg_reporte_bi_fecha_corte_inicio, vg_reporte_bi_fecha_corte_fin, Me.ComboBox_periodo_Reportes.Text, v_enviarEmail)

            Else
                ' Both texts are looked up through RetrieveSecurity.DataLayer.GetString, so what
                ' is shown depends on that lookup.
                Call despliegaAlertaP360yMessageBox(Me.oFormularioContenedor, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
                Exit Sub
            End If


            ' The success message differs by whether mail was sent. Both branches close the wait
            ' form before alerting, so the alert is not hidden behind it.
            If v_enviarEmail = True Then
                Call cerrarP360WaitForm()
                Call despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_informacionGeneradaexitosamente, My.Resources.mensaje_mensaje_informacionEnviadaexitosamenteDetalle, String.Empty, "Email")
            Else
                Call cerrarP360WaitForm()
                Call despliegaAlertaP360(oFormularioContenedor, My.Resources.mensaje_informacionGeneradaexitosamente, My.Resources.mensaje_mensaje_informacionGeneradaexitosamenteDetalle, String.Empty, My.Resources.info_icon32)
            End If

            ' Recipients are cleared only after a successful run. An exception skips this, leaving
            ' the checks in place for a retry.
            Me.ListBox_ColaboradoresContactosNotificaciones.UnCheckAll()
            Call cerrarP360WaitForm()

        Catch ex As BusinessP360Exception
            ' P360Email_0001 is shown as a mail-sending error. Other business codes use the
            ' generic process error. In both cases the wait form is closed only by Finally.
            If ex.errorP360Code = "P360Email_0001" Then
                Call despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEnvioNotificacionEmail, ex.errorP360Mensaje, String.Empty, "error_email")
            Else
                Call despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")
            End If

        Catch ex As Exception
            ' The form is closed before the alert, and LeeExcepcion supplies the text shown.
            Call cerrarP360WaitForm()
            Call despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            Call cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Sets Enabled and Visible on each filter control, and Visible on its label, from one flag.
    ''' The run validation checks Enabled, so hiding a list also drops its required-selection check.
    ''' The collaborators list is not touched here.
    ''' </summary>
    Private Sub HabilitaDesHabilitaTodosLoscomponentesReportesBI(v_habilita As Boolean)

        Try
            ListBox_LineasNegocio_Reportes.Enabled = v_habilita
            ListBox_LineasNegocio_Reportes.Visible = v_habilita
            Label_ListBox_LineasNegocio_Reportes.Visible = v_habilita

            ListBox_Regiones_Reportes.Enabled = v_habilita
            ListBox_Regiones_Reportes.Visible = v_habilita
            Label_ListBox_Regiones_Reportes.Visible = v_habilita

            ComboBox_periodo_Reportes.Enabled = v_habilita
            ComboBox_periodo_Reportes.Visible = v_habilita
            Label_ComboBox_periodo_Reportes.Visible = v_habilita

            cmbVersionFicheroMedico_RX.Enabled = v_habilita
            cmbVersionFicheroMedico_RX.Visible = v_habilita
            Label_cmbVersionFicheroMedico_RX.Visible = v_habilita

            ComboBox_fechaCorteInicio_Reportes.Enabled = v_habilita
            ComboBox_fechaCorteInicio_Reportes.Visible = v_habilita
            Label_ComboBox_fechaCorteInicio_Reportes.Visible = v_habilita

            ComboBox_fechaCorteFin_Reportes.Enabled = v_habilita
            ComboBox_fechaCorteFin_Reportes.Visible = v_habilita
            Label_ComboBox_fechaCorteFin_Reportes.Visible = v_habilita

            CheckBox_enviaMail_Reportes.Enabled = v_habilita
            CheckBox_enviaMail_Reportes.Visible = v_habilita
            Label_CheckBox_enviaMail_Reportes.Visible = v_habilita

            ListBox_CampanasMedicas_Reportes.Enabled = v_habilita
            ListBox_CampanasMedicas_Reportes.Visible = v_habilita
            Label_ListBox_CampanasMedicas_Reportes.Visible = v_habilita

        Catch ex As Exception
            ' Rethrows with the current method's signature appended to the message. The original
            ' exception is not attached as InnerException.
            Throw New Exception(ex.Message & MethodBase.GetCurrentMethod.ToString())
        Finally

        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Checks or unchecks every business line by index, from 0 to ItemCount - 1. An empty list does
    ''' nothing.
    ''' </summary>
    Private Sub CheckeaTodaslasLineas(v_checkea As Boolean)
        Try
            For i As Integer = 0 To Me.ListBox_LineasNegocio_Reportes.ItemCount - 1 Step 1
                Me.ListBox_LineasNegocio_Reportes.SetItemChecked(i, v_checkea)
            Next
        Catch ex As Exception
            Throw New Exception(ex.Message & MethodBase.GetCurrentMethod.ToString())
        Finally

        End Try
    End Sub

    Private Sub CheckeaTodaslasRegiones(v_checkea As Boolean)

        Try
            ' The flag is set to True before the loop and is not reset in this method, whichever
            ' way v_checkea goes.
            vg_checkeaAutomaticaTodasRegiones = True

            For i As Integer = 0 To Me.ListBox_Regiones_Reportes.ItemCount - 1 Step 1
                Me.ListBox_Regiones_Reportes.SetItemChecked(i, v_checkea)
            Next

        Catch ex As Exception
            Throw New Exception(ex.Message & MethodBase.GetCurrentMethod.ToString())
        Finally

        End Try

    End Sub


#End Region

End Class
