' Drives the budget-distribution and forecast panel of the main form and the clipboard paste into
' the items, clients and physicians grids. Two panels swap visibility:
' GroupBoxDistribucionPlan_MetodosProyeccion holds the projection methods, and
' GroupControlGrabarInformacionForecastAccuracy is shown after a method runs and hidden again by
' its "ocultar" button. The form-level vg_plan_version and vg_plan_anio_generado are shared state.
' The destination-year combo handler sets the year, and the generation, projection and refresh
' calls read both values, so a year must be picked before those actions can work. Every handler
' opens the wait form for long work and closes it in Finally, so an exception still dismisses it
' before the alert is shown. Most write actions first pass the "OperadorGeneralSistemaFunc"
' permission check.
Imports System.Data.SqlClient
Imports System.Net.Http
Imports System.Reflection
Imports System.Text
Imports DevExpress.Data.Filtering
Imports DevExpress.Drawing.Printing
Imports DevExpress.Utils
Imports DevExpress.Utils.Layout
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Designer
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Runs each time the secondary panel gets focus. It loads the UMBRAL_FORECAST system parameter
    ''' into the confidence-interval field and sets a whole-percent format on SpinEdit1. If the key
    ''' is missing from the returned dictionary, the indexer throws KeyNotFoundException. A
    ''' non-numeric value makes CInt throw. In either case the field is not updated and the generic
    ''' Catch shows the validation alert.
    ''' </summary>
    Private Sub GroupControlGrabarInformacionForecastAccuracy_Enter(sender As Object, e As EventArgs) Handles GroupControlGrabarInformacionForecastAccuracy.Enter
        Try
            Dim valorUmbralConfianza As Integer = 25 'Establecido como valor por defecto para que cuando se cargue el formulario
            'el campo no permita el paso del foco, se cambia con el procedimiento almacenado que trae los parámetros del sistema
            Dim oDicParametrosGral As Dictionary(Of String, String) = getParametrosSistemaDB({"UMBRAL_FORECAST"})

            ' A successful read always replaces the default of 25, so that default reaches the
            ' field only through this line's result, never on its own.
            valorUmbralConfianza = CInt(oDicParametrosGral("UMBRAL_FORECAST"))

            Me.TextEdit_Forecast_intervalo_confianza.Value = valorUmbralConfianza

            ' "P0" multiplies by 100 and shows no decimals, so a stored 0.25 appears as 25 %.
            ' Setting the same format for editing keeps the value from changing appearance when
            ' the user enters the editor.
            With SpinEdit1.Properties
                .DisplayFormat.FormatType = FormatType.Numeric
                .DisplayFormat.FormatString = "P0"

                .EditFormat.FormatType = FormatType.Numeric
                .EditFormat.FormatString = "P0"
            End With
        Catch ex As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub GroupControlGrabarInformacionForecastAccuracy_CustomButtonClick(sender As Object, e As Docking2010.BaseButtonEventArgs) Handles GroupControlGrabarInformacionForecastAccuracy.CustomButtonClick
        ' The caption match is exact and case-sensitive, and any other custom button on the group
        ' does nothing.
        If e.Button.Properties.Caption = "ocultar" Then
            Me.GroupControlGrabarInformacionForecastAccuracy.Visible = False
            Me.GroupBoxDistribucionPlan_MetodosProyeccion.Visible = True 'visualiza panel principal
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking. Each toggle therefore switches to the
    ''' secondary panel and reloads the non-distributed plan.
    ''' </summary>
    Private Sub CheckButtonForecastMetodo1RespetarLineaBase_CheckedChanged(sender As Object, e As EventArgs) Handles CheckButtonForecastMetodo1RespetarLineaBase.CheckedChanged
        Try
            Me.GroupBoxDistribucionPlan_MetodosProyeccion.Visible = False 'oculta panel principal
            Me.GroupControlGrabarInformacionForecastAccuracy.Visible = True 'visualiza panel secundario

            refrescaPlanNoDistribuido()
        Catch ex As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Regenerates the non-distributed budget for the current version and year as a copy of the
    ''' actual results of the chosen base year(s). The stored procedure replaces any budget loaded
    ''' earlier, which is why the user must confirm first.
    ''' </summary>
    Private Sub CheckButtonForecastMetodo2ProyeccionTradicional360_CheckedChanged(sender As Object, e As EventArgs) Handles CheckButtonForecastMetodo2ProyeccionTradicional360.CheckedChanged
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                ' The destination-year combo matters here because its EditValueChanged handler is
                ' where vg_plan_anio_generado is assigned. The Critical box shows the resource
                ' message as its text and the long instruction as its title.
                If String.IsNullOrEmpty(ChkcmbBoxEdit_AnioBaseSP_DistribuirPresupuesto.Text) Or String.IsNullOrEmpty(ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto.Text) Or String.IsNullOrEmpty(cmb_versionPLANBaseSP_DistribuirPresupuesto.Text) Then
                    MsgBox(My.Resources.mensaje_seleccionarDatosEjecucionProceso, MsgBoxStyle.Critical, "Seleccione los datos 'Año(s) base para generar presupuesto', 'Histórico base para generar presupuesto' y 'Generar plan para año' para proseguir")

                Else

                    Dim respuestatemp As Integer = MsgBox(String.Format("Con este proceso vas a generar un presupuesto no distribuido de {0} para el ano {1}, idéntico a los resultados reales de la {2} lograda del año {3}. Si has cargado previamente un presupuesto no distribuido este se reemplazará ¿Deseas Proseguir?", vg_plan_version, vg_plan_anio_generado, vg_plan_version, ChkcmbBoxEdit_AnioBaseSP_DistribuirPresupuesto.Text), MsgBoxStyle.YesNo, My.Resources.mensaje_procesarInformacion)

                    ' Answering No leaves through Exit Sub, and the Finally block still runs
                    ' cerrarP360WaitForm.
                    If respuestatemp = MsgBoxResult.No Then
                        Exit Sub
                    End If

                    abrirP360WaitForm("Generando información Distribución del Plan: " & vg_plan_version & " para el año: " & vg_plan_anio_generado)

                    Me.Focus()

                    ' The random token tags the rows written to the filter table. The stored
                    ' procedure can then tell this request's selected base years apart, each
                    ' registered under the field name "anio".
                    Dim idTokenfiltrochart As Integer = randomToken()
                    Dim tablafiltroReportes As DataTable = crearTablaFiltroReportes()
                    registraCampoenTablaFiltroReportesDesdeComboListBOX(idTokenfiltrochart, "anio", tablafiltroReportes, ChkcmbBoxEdit_AnioBaseSP_DistribuirPresupuesto)

                    '***************************************LA VARIABLE tablafiltroReportes se usa para parametrizar el SP
                    DB_SP_DistribuirPresupuestoBasadoenHistorico(vg_plan_version, vg_plan_anio_generado, tablafiltroReportes)

                    ' The log line is written only after the stored procedure returns. A failure
                    ' there skips both the log and the refresh and goes to the Catch blocks.
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de distribución de presupuesto basado en histórico: Versión:" & vg_plan_version & ", año:" & vg_plan_anio_generado.ToString() & MethodBase.GetCurrentMethod().Name)

                    refrescaPlanNoDistribuido()

                    cerrarP360WaitForm()

                End If

            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the base-line loading form after the permission check. Show returns at once without
    ''' waiting for the form to close, so the refresh at the end runs immediately and does not
    ''' reflect data loaded later in that form.
    ''' </summary>
    Private Sub CheckButtonForecastMetodo3CargaLineaBase_CheckedChanged(sender As Object, e As EventArgs) Handles CheckButtonForecastMetodo3CargaLineaBase.CheckedChanged
        Try
            abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacionValidacion)

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                frmCargaInformacionProcesos.Show()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

            cerrarP360WaitForm()

            refrescaPlanNoDistribuido()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Picking a destination year makes it the working year. It reloads the mirror items, the
    ''' region/city distribution percentages and the percentage view for that year and the current
    ''' version, then refreshes the plan and tells the user which version and year are active. An
    ''' empty text does nothing.
    ''' </summary>
    Private Sub ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto_EditValueChanged(sender As Object, e As EventArgs) Handles ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto.EditValueChanged
        Try
            If Not String.IsNullOrEmpty(Me.ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto.Text) Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                ' The year is assigned before the fills below because they all read it. A text
                ' that is not a single whole number makes CInt throw, so the previous year stays
                ' in place and the error alert is shown.
                vg_plan_anio_generado = CInt(Me.ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto.Text)

                visualizayActualizaInformacionEspejoItems()

                T_porcentajes_distribucion_region_ciudadTableAdapter.Fill(DS_T_porcentajes_distribucion_region_ciudad.T_porcentajes_distribucion_region_ciudad, vg_plan_anio_generado, vg_plan_version)
                ' This view adapter's Fill receives the year as text through CStr, while the
                ' adapter above receives it as an Integer.
                Me.V_porcentajes_distribucionTableAdapter.Fill(Me.DS_V_porcentajes_distribucion.V_porcentajes_distribucion, CStr(vg_plan_anio_generado), vg_plan_version)

                refrescaPlanNoDistribuido()

                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, String.Format("Usted está trabajando con la versión de presupuesto {0} del año {1}", vg_plan_version, vg_plan_anio_generado), String.Empty, "Informacion")

                cerrarP360WaitForm()
            Else

            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' The three radio-group captions are read before Try, so they are captured even if validation
    ''' fails. The method and period appear in the confirmation text. The disaggregation component
    ''' is passed to the projection without being shown to the user.
    ''' </summary>
    Private Sub btnProyectarPresupuestoyForecasting_CheckedChanged(sender As Object, e As EventArgs) Handles btnProyectarPresupuestoyForecasting.CheckedChanged
        Dim metodoProyeccion As String = Me.RadioGroup_ForecastingMetodo.Text
        Dim periodoComparacion As String = Me.RadioGroup_ForecastingPeriodo.Text
        Dim componenteDesagregacion As String = Me.RadioGroup_ForecastingDesagregacion.Text

        Try

            ' vg_plan_anio_generado is an Integer, so comparing it with Nothing compares it with
            ' 0. A year that was never selected therefore fails this check, just like an empty
            ' version or audit cut-off.
            If String.IsNullOrEmpty(vg_plan_version) OrElse vg_plan_anio_generado = Nothing OrElse String.IsNullOrEmpty(cmbVersion_ForecastingCorteAuditoriaMercado.Text) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, "Los campos 'Versión del Plan', 'Año Generado' o 'Fecha de Corte de Auditoría' no pueden estar vacíos, por favor establezca los parámetros correctos.", String.Empty, "Error")

            Else

                ' The cut-off combo text is treated as month and year, and day 01 is prepended.
                ' The date is therefore the first of that month, parsed with the current culture.
                ' For example, "03-2024" becomes "01-03-2024" under a day-first culture. Text that
                ' CDate cannot parse throws into the Catch.
                Dim fechaCorteAuditoria As Date = CDate("01-" + cmbVersion_ForecastingCorteAuditoriaMercado.Text)

                Dim mensajetemp As String = String.Format("Con esta acción se proyectará el presupuesto no distribuido y se " &
                                                                               "generará el Forecast de {0} para el año {1}, aplicando el mecanismo " &
                                                                               "de proyección {2}, comparando la información {3}. ¿Desea proceder?",
                                                   vg_plan_version, vg_plan_anio_generado,
                                                   metodoProyeccion, periodoComparacion
                                               )


                Dim respuestatemp As MsgBoxResult = MsgBox(mensajetemp, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                ' Only Yes runs the projection and the refresh. No skips both but still reaches
                ' the panel swap below.
                If respuestatemp = MsgBoxResult.Yes Then
                    abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacionValidacion)

                    AplicacionMetodoProyeccionPlanNoDistribuido(vg_plan_version, vg_plan_anio_generado, metodoProyeccion, periodoComparacion, fechaCorteAuditoria, componenteDesagregacion)
                    refrescaPlanNoDistribuido()

                    cerrarP360WaitForm()
                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, "Se ha generado la proyección del forecast con el método " & metodoProyeccion, String.Empty, "Informacion")

                End If

                ' The panel swap happens whenever validation passed, whatever the user answered in
                ' the confirmation.
                Me.GroupControlGrabarInformacionForecastAccuracy.Visible = True 'visualiza panel secundario
                Me.GroupBoxDistribucionPlan_MetodosProyeccion.Visible = False 'oculta panel principal
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Builds and previews the printable version of the physicians grid for permitted users. The
    ''' action is logged before the document is built.
    ''' </summary>
    Private Sub btnImprimeInformacionMedicos_CheckedChanged(sender As Object, e As EventArgs) Handles btnImprimeInformacionMedicos.CheckedChanged
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                registraLogConeccionyAccion(vg_usuario, "Impresión cubo o dashboard: Maestro de Médicos")

                ' CreateDocument raises the marginal header and report footer events handled
                ' below, so the title and footer text are set while the pages are generated and
                ' before the preview opens.
                PrintableComponentLinkGridControl_PanelMedico.CreateDocument()
                PrintableComponentLinkGridControl_PanelMedico.ShowPreview()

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

    Private Sub PrintableComponentLinkGridControl_PanelMedico_CreateMarginalHeaderArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLinkGridControl_PanelMedico.CreateMarginalHeaderArea
        ' The title is kept in the form-level v_TituloReporte and combined with the implementing
        ' laboratory before it is handed to the shared header builder.
        v_TituloReporte = My.Resources.recurso_titulo_Pivot_PanelMedico + " - " + vg_laboratorio_implementacion
        CreaCabeceraReportePivots(v_TituloReporte, e)
    End Sub

    Private Sub PrintableComponentLinkGridControl_PanelMedico_CreateReportFooterArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLinkGridControl_PanelMedico.CreateReportFooterArea
        v_MensajeReporte = My.Resources.recurso_titulo_Pivot_PanelMedico + My.Resources.recurso_Galteria_paginaWebGalteria
        CreaPiepaginaReportePivots(v_MensajeReporte, e)
    End Sub


    ''' <summary>
    ''' Intercepts Ctrl+V on the items grid and pastes spreadsheet rows through
    ''' PasteDataFromClipboard. The wait form opens for every key the grid processes, not only for
    ''' the paste, and Finally closes it.
    ''' </summary>
    Private Sub GridControl_Items_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles GridControl_Items.ProcessGridKey
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            ' A paste is intercepted only when no cell editor is active. Ctrl+V inside an open
            ' cell still pastes text into that cell the normal way.
            If GridViewGestionItemsListado.ActiveEditor Is Nothing AndAlso e.Control AndAlso e.KeyCode = Keys.V Then

                ' Keys are clipboard column positions and values are grid field names, so the
                ' copied sheet must follow this exact order. For example, the fourth copied column
                ' (index 3) lands in COD_PRODUCTO. Inserting a column here shifts every value
                ' after it.
                Dim columnasExcelSistema As New Dictionary(Of Integer, String) From {{0, "ITEM_ID"}, {1, "ITEM_COD"}, {2, "ITEM"}, {3, "COD_PRODUCTO"}, {4, "CATEGORIA"}, {5, "MARCA"}, {6, "DES_COD"}, {7, "FAMILIA1"}, {8, "FAMILIA2"}, {9, "FAMILIA3"}, {10, "ATRIBUTO1"}, {11, "ATRIBUTO2"}, {12, "ATRIBUTO3"}, {13, "ATRIBUTO4"}, {14, "EAN_COD"}, {15, "UPC_COD"}, {16, "APLICA_MOBILE"}}
                PasteDataFromClipboard(Me, GridViewGestionItemsListado, columnasExcelSistema)
                ' Marking the key as handled stops the grid from running its own paste on the same
                ' keystroke.
                e.Handled = True

            End If

        Catch ex As SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            ' A ConstraintException from the paste, such as a duplicate key in the bound table,
            ' gets the duplicate-record alert. Any other error shows its message.
            If TypeOf ex Is System.Data.ConstraintException Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Registro duplicado, el representante seleccionado está ya asociado con la información", String.Empty, "Alerta")
            Else
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End If
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Same paste flow as the items grid, applied to the clients and distributors list.
    ''' </summary>
    Private Sub GridControl_ClientesDistribuidores_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles GridControl_ClientesDistribuidores.ProcessGridKey
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            If GridViewGestionClientesListado.ActiveEditor Is Nothing AndAlso e.Control AndAlso e.KeyCode = Keys.V Then

                ' Maps 22 clipboard columns, index 0 to 21, to the client fields in order. Index
                ' 19 and 20 carry latitude and longitude, and the last index is APLICA_MOBILE.
                Dim columnasExcelSistema As New Dictionary(Of Integer, String) From {{0, "COD_CLIDISTRIB"}, {1, "CODIGO"}, {2, "NOMBRE"}, {3, "NOMBRE_ALTERNO"}, {4, "DIRECCION"}, {5, "TELEFONO"}, {6, "NUMERO_FISCAL"}, {7, "EMAIL"}, {8, "GRUPO"}, {9, "CATEGORIA_CLIENTE"}, {10, "GRUPO_CADENA"}, {11, "DISTRIBUIDOR"}, {12, "COD_BRICK"}, {13, "POBL_COD"}, {14, "COD_COLAB"}, {15, "ATRIBUTO1"}, {16, "ATRIBUTO2"}, {17, "ATRIBUTO3"}, {18, "ATRIBUTO4"}, {19, "LATITUD"}, {20, "LONGITUD"}, {21, "APLICA_MOBILE"}}
                PasteDataFromClipboard(Me, GridViewGestionClientesListado, columnasExcelSistema)
                e.Handled = True

            End If

        Catch ex As SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            If TypeOf ex Is System.Data.ConstraintException Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Registro duplicado, el representante seleccionado está ya asociado con la información", String.Empty, "Alerta")
            Else
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End If
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub


    ''' <summary>
    ''' Fills defaults on a new client row: TIPO is set to "C" and USUARIO to the signed-in user.
    ''' These values are written only when the permission check passes. Without permission, only the
    ''' alert is shown.
    ''' </summary>
    Private Sub GridViewGestionClientesListado_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles GridViewGestionClientesListado.InitNewRow
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                Dim ContinuidadActivo As String = "C"
                Dim getUser As String = vg_usuario
                Dim vSender As GridView = CType(sender, GridView)

                ' The column is looked up through the sending view, while the value is written on
                ' GridViewGestionClientesListado. This handler is attached only to that view, so
                ' both refer to the same grid.
                GridViewGestionClientesListado.SetRowCellValue(e.RowHandle, vSender.Columns("TIPO"), ContinuidadActivo)
                GridViewGestionClientesListado.SetRowCellValue(e.RowHandle, vSender.Columns("USUARIO"), getUser)

            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Same paste flow as the other grids, applied to the physicians panel that is also the source
    ''' of the printed report.
    ''' </summary>
    Private Sub GridControl_PanelMedico_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles GridControl_PanelMedico.ProcessGridKey
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            If GridView_PanelMedico.ActiveEditor Is Nothing AndAlso e.Control AndAlso e.KeyCode = Keys.V Then

                ' Maps 12 clipboard columns, index 0 to 11, starting with the audit and file
                ' physician codes and ending with latitude and longitude.
                Dim columnasExcelSistema As New Dictionary(Of Integer, String) From {{0, "COD_MEDICO_AUDITORIA"}, {1, "COD_MEDICO_FICHERO"}, {2, "NOMBRE_MEDICO"}, {3, "CEDULA"}, {4, "DIRECCION"}, {5, "TELEFONO"}, {6, "CORREO"}, {7, "ESPECIALIDAD_ID"}, {8, "COD_BRICK"}, {9, "POBL_COD"}, {10, "LATITUD"}, {11, "LONGITUD"}}
                PasteDataFromClipboard(Me, GridView_PanelMedico, columnasExcelSistema)
                e.Handled = True

            End If

        Catch ex As SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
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
