' Previews a pivot grid as a PDF and emails it to collaborators picked from a list, as either an
' Excel or a PDF attachment. Show binds the grid to the printable link, renders the preview and
' then shows the form, and the form's Load fills the contact list with every collaborator type.
' The filter buttons, the refresh button and the select-all switch reshape that list, while the
' attachment switch, gated by a permission check, sets the format. The send button exports through
' the same link into a memory stream and passes it to the mail routine, so Show must run first to
' set the link's component and the cube name.
Imports System.Reflection
Imports DevExpress.XtraPrinting

Public Class frmListadoContactosNotificaciones

    Private v_array_colaboradoresaenviarmail() As DataRowView
    ''' <summary>
    ''' Cube name set by Show and reused in the preview label, the PDF metadata, the Excel sheet
    ''' name, the email subject and the send log.
    ''' </summary>
    Private v_pivotGridCuboNombreNegocio As String
    Private v_pivotGridCubo As DevExpress.XtraPivotGrid.PivotGridControl
    ''' <summary>
    ''' Attachment format, either "EXCEL" or "PDF"; it starts as "EXCEL" and changes only through
    ''' the permission-checked switch handler.
    ''' </summary>
    Private v_tipoAdjunto As String = "EXCEL"


    ''' <summary>
    ''' Shows the report in a PDF viewer with details.
    ''' </summary>
    ''' <param name="pivotGridControl">The PivotGridControl to report on.</param>
    ''' <param name="cuboNombreNegocio">The name of the cube to display in the report.</param>
    ''' <exception cref="Exception">Thrown for any other errors during report generation.</exception>

    Public Shadows Sub Show(pivotGridControl As DevExpress.XtraPivotGrid.PivotGridControl, cuboNombreNegocio As String)

        Try
            v_pivotGridCuboNombreNegocio = cuboNombreNegocio
            v_pivotGridCubo = pivotGridControl

            LabelControlNombrePivotoReporteVisualizacion.Text = "Preview: " & v_pivotGridCuboNombreNegocio


            ' The send handler exports through this same link, so the grid assigned here also
            ' decides what the emailed attachment contains.
            PrintableComponentLinkPreviewReporteEnvioEmail.Component = v_pivotGridCubo
            PrintableComponentLinkPreviewReporteEnvioEmail.Landscape = True

            ' The preview PDF is built in memory and handed straight to the viewer, so no file is
            ' written to disk.
            Dim objMemoryStream As New IO.MemoryStream()
            Dim optionsPdf As New PdfExportOptions()
            optionsPdf.DocumentOptions.Author = "Created by Galteria for " & vg_laboratorio_implementacion
            optionsPdf.DocumentOptions.Subject = "Representation of the cube: " & v_pivotGridCuboNombreNegocio
            optionsPdf.DocumentOptions.Title = "Representation of the cube: " & v_pivotGridCuboNombreNegocio

            PrintableComponentLinkPreviewReporteEnvioEmail.ExportToPdf(objMemoryStream, optionsPdf)
            PdfViewerCubooReporteP360.LoadDocument(objMemoryStream)

            ' Load is raised during this first base Show, so the contact list is filled only after
            ' the link and the preview are ready.
            MyBase.Show()

        Catch bEx As BusinessP360Exception
            ' Business errors are logged with the method name appended and shown as an alert while
            ' the form stays usable; any other exception is wrapped with a generic message and
            ' rethrown to the caller.
            Dim strErrorMessage As String = bEx.errorP360Mensaje
            registraLogConeccionyAccion(vg_usuario, strErrorMessage & MethodBase.GetCurrentMethod().Name)
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, bEx.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            Dim errorMessage = "An error occurred while generating the report. Please check your data and try again."
            Throw New Exception(errorMessage, ex)
        Finally
            ' Runs after success, after a handled business error and before a rethrow alike, so
            ' the wait-form close call is never skipped here.
            cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Logs entry to the notification screen, then loads the contact list, with the same error
    ''' handling as Show.
    ''' </summary>
    Private Sub frmListadoContactosNotificaciones_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            registraLogConeccionyAccion(vg_usuario, "Ingresó a interface de: envío de notificaciones de la plataforma P360°")

            preparaInformacion("TODOS")
        Catch bEx As BusinessP360Exception
            Dim strErrorMessage As String = bEx.errorP360Mensaje
            registraLogConeccionyAccion(vg_usuario, $"{strErrorMessage} {MethodBase.GetCurrentMethod().Name}")
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, bEx.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            Dim errorMessage = $"{vbCrLf}Error general proceso de generación de reportes.{vbCrLf}"
            Throw New Exception(errorMessage, ex)
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking the button, so a press in either
    ''' direction starts a send.
    ''' </summary>
    Private Sub btnSeleccionaContactosEmail_CheckedChanged(sender As Object, e As EventArgs) Handles btnSeleccionaContactosEmail.CheckedChanged

        Try

            LogAction($"Se lanzó el proceso para envío de notificaciones, para cubo: {v_pivotGridCuboNombreNegocio}, con tipo adjunto: {v_tipoAdjunto}")

            ' The rows returned for the list box become the recipients; an empty result stops the
            ' send before any wait form or export.
            Dim v_colaboradoresSeleccionados() As DataRowView = llenaArreglocodigosRepresentantesEnvioMail(ListBox_ColaboradoresContactosNotificaciones)

            If v_colaboradoresSeleccionados.Length = 0 Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_informacionIncompleta, My.Resources.mensaje_ContactosNoSeleccionados, String.Empty, "Alerta")
                Return
            End If

            ' Opened only after the recipient check; the Finally closes it on every exit,
            ' including the early return above.
            abrirP360WaitForm(My.Resources.mensaje_enviandoNotificacionEmail)

            ' The sheet name is this prefix, a space and the cube name, so a cube named "Ventas"
            ' gives "Información P360° Ventas".
            Const SheetName As String = "Información P360°"

            'Exporta el reporte completo a excel
            Dim xlsxOptions As DevExpress.XtraPrinting.XlsxExportOptions = New DevExpress.XtraPrinting.XlsxExportOptions With {.ExportHyperlinks = True,
                                                                                                                               .TextExportMode = TextExportMode.Value,
                                                                                                                               .ShowGridLines = True,
                                                                                                                               .SheetName = SheetName & " " & v_pivotGridCuboNombreNegocio}


            'Exporta el reporte completo a pdf
            Dim pdfOptions As DevExpress.XtraPrinting.PdfExportOptions = New DevExpress.XtraPrinting.PdfExportOptions

            ' The stream lives only for the export and the mail call; Using disposes it once the
            ' mail routine returns, so that routine must be done reading it by then.
            Using objMemoryStream As New IO.MemoryStream

                ' Only the exact string "EXCEL" picks xlsx; any other value, including "PDF",
                ' exports with default PDF options.
                If v_tipoAdjunto = "EXCEL" Then
                    PrintableComponentLinkPreviewReporteEnvioEmail.ExportToXlsx(objMemoryStream, xlsxOptions)
                Else
                    PrintableComponentLinkPreviewReporteEnvioEmail.ExportToPdf(objMemoryStream, pdfOptions)
                End If

                ' Year and month come from today's date; a send in the third month passes the
                ' current year as text and MonthName(3).
                enviaaCorreosElectronicosMemoryStreamDeReporteoDashboard(objMemoryStream, v_colaboradoresSeleccionados, "cubo analítico P360°", v_pivotGridCuboNombreNegocio, $"Información de analítica: {v_pivotGridCuboNombreNegocio}", Date.Today.Year.ToString, MonthName(Date.Today.Month), v_tipoAdjunto)

            End Using

            ' Reached only if both the export and the mail call returned without throwing.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_informacionGeneradaexitosamente, My.Resources.mensaje_mensaje_informacionEnviadaexitosamenteDetalle, String.Empty, "Email")

        Catch bEx As BusinessP360Exception
            Dim strErrorMessage As String = bEx.errorP360Mensaje
            LogAction($"{strErrorMessage} {MethodBase.GetCurrentMethod().Name}")
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, bEx.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            Dim errorMessage = $"{vbCrLf}Error general en el proceso de generación de reportes.{vbCrLf}"
            Throw New Exception(errorMessage, ex)
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Shorthand that logs an action under the current user; the send handler uses it for its start
    ''' and error entries.
    ''' </summary>
    Private Sub LogAction(action As String)
        registraLogConeccionyAccion(vg_usuario, action)
    End Sub

    Private Sub ToggleSwitchTipoAdjunto_Toggled(sender As Object, e As EventArgs) Handles ToggleSwitchTipoAdjunto.Toggled

        Try

            ' On denial, v_tipoAdjunto keeps its previous value and the switch is set back to
            ' match it.
            If Not oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                ' Setting IsOn below raises Toggled again; detaching the handler first keeps that
                ' reset from rerunning the permission check and alerting twice.
                RemoveHandler ToggleSwitchTipoAdjunto.Toggled, AddressOf ToggleSwitchTipoAdjunto_Toggled
                ' Switch on means "EXCEL" and off means "PDF", the same mapping used below.
                ToggleSwitchTipoAdjunto.IsOn = (v_tipoAdjunto = "EXCEL")
                AddHandler ToggleSwitchTipoAdjunto.Toggled, AddressOf ToggleSwitchTipoAdjunto_Toggled

                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
                Return

            End If

            ' Read after the permission check, so the new position takes effect only for permitted
            ' users.
            Dim nuevoTipoAdjunto As String = If(ToggleSwitchTipoAdjunto.IsOn, "EXCEL", "PDF")

            ' Reselecting the current format does nothing; only a real change is stored and
            ' logged.
            If v_tipoAdjunto <> nuevoTipoAdjunto Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                v_tipoAdjunto = nuevoTipoAdjunto
                registraLogConeccionyAccion(vg_usuario, "Cambió de tipo de adjunto para enviar por notificaciones, a: " & v_tipoAdjunto)
                cerrarP360WaitForm()
            End If

            Me.Focus() ' Ensures the window gains focus after the action

        Catch bEx As BusinessP360Exception
            Dim strErrorMessage As String = bEx.errorP360Mensaje
            registraLogConeccionyAccion(vg_usuario, strErrorMessage & MethodBase.GetCurrentMethod().Name)
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, bEx.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            Dim errorMessage = vbCrLf & "Error general proceso de generación de reportes." & vbCrLf
            Throw New Exception(errorMessage, ex)
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

    Private Sub ButtonRefresh_Click(sender As Object, e As EventArgs) Handles ButtonRefresh.Click
        Try
            ' Reloads the full list without clearing checks, unlike the filter buttons.
            preparaInformacion("TODOS") ' Selects from all collaborator types

        Catch bEx As BusinessP360Exception
            Dim strErrorMessage As String = bEx.errorP360Mensaje
            registraLogConeccionyAccion(vg_usuario, strErrorMessage & MethodBase.GetCurrentMethod().Name)
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, bEx.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            Dim errorMessage = vbCrLf & "Error general proceso de generación de reportes." & vbCrLf
            Throw New Exception(errorMessage, ex)
        End Try
        ' This sits outside a Finally, so it runs only when the Try ends normally or a business
        ' error was handled, not when an exception is rethrown.
        cerrarP360WaitForm()
    End Sub

    ''' <summary>
    ''' Checks or unchecks every item in the contact list to match the switch, then logs the action
    ''' in either case.
    ''' </summary>
    Private Sub ToggleSwitchSelectUnSelect_Toggled(sender As Object, e As EventArgs) Handles ToggleSwitchSelectUnSelect.Toggled
        Try
            If ToggleSwitchSelectUnSelect.IsOn Then ' If toggle is on, select all checkboxes
                seleccionarTodosChecksenListBox(ListBox_ColaboradoresContactosNotificaciones)
            Else ' If toggle is off, unselect all checkboxes
                eliminartodosChecksenListBox(ListBox_ColaboradoresContactosNotificaciones)
            End If

            registraLogConeccionyAccion(vg_usuario, "Seleccionó opción para marcar o desmarcar todos los colaboradores enviar por notificaciones")

        Catch bEx As BusinessP360Exception
            Dim strErrorMessage As String = bEx.errorP360Mensaje
            registraLogConeccionyAccion(vg_usuario, $"{strErrorMessage} {MethodBase.GetCurrentMethod().Name}")
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, bEx.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            Dim errorMessage = $"{vbCrLf}Error general proceso de generación de reportes.{vbCrLf}"
            Throw New Exception(errorMessage, ex)
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

    Private Sub preparaInformacion(p_tipoColaborador As String)

        Dim v_tipoColaboradorId As Integer = 1 'Default to Collaborators

        Try

            ' For example, "Supervisores" upper-cases to "SUPERVISORES" and is loaded with type id
            ' 2.
            If p_tipoColaborador.ToUpper.Equals("TODOS") Then

                V_INTERFASE_COLABORADORTableAdapter.Fill(DS_V_INTERFASE_COLABORADOR.V_INTERFASE_COLABORADOR)

            ElseIf p_tipoColaborador.ToUpper.Equals("COLABORADORES") Then

                v_tipoColaboradorId = 1
                V_INTERFASE_COLABORADORTableAdapter.FillByTipo(DS_V_INTERFASE_COLABORADOR.V_INTERFASE_COLABORADOR,
                                                               New System.Nullable(Of Integer)(v_tipoColaboradorId))

            ElseIf p_tipoColaborador.ToUpper.Equals("SUPERVISORES") Then

                v_tipoColaboradorId = 2 'Supervisors
                V_INTERFASE_COLABORADORTableAdapter.FillByTipo(DS_V_INTERFASE_COLABORADOR.V_INTERFASE_COLABORADOR,
                                                               New System.Nullable(Of Integer)(v_tipoColaboradorId))

            ElseIf p_tipoColaborador.ToUpper.Equals("GERENTES") Then

                v_tipoColaboradorId = 0 'Gerentes
                V_INTERFASE_COLABORADORTableAdapter.FillByTipo(DS_V_INTERFASE_COLABORADOR.V_INTERFASE_COLABORADOR,
                                                               New System.Nullable(Of Integer)(v_tipoColaboradorId))

            End If

            registraLogConeccionyAccion(vg_usuario, "Proceso de carga de información de listado de colaboradores para enviar por notificaciones, a: " & p_tipoColaborador)

        Catch bEx As BusinessP360Exception
            Dim strErrorMessage As String = bEx.errorP360Mensaje

            registraLogConeccionyAccion(vg_usuario, strErrorMessage & MethodBase.GetCurrentMethod().Name)
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, bEx.errorP360Mensaje, String.Empty, "error")

        Catch ex As Exception
            Dim errorMessage = vbCrLf & "Error general proceso de generación de reportes." & vbCrLf
            Throw New Exception(errorMessage, ex)
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Shared by the three filter buttons, with sender picking the type, so CheckButtonOnlyGERs
    ''' reloads the list with "GERENTES". Because CheckedChanged also fires on unchecking, releasing
    ''' a button applies the same filter again rather than removing it.
    ''' </summary>
    Private Sub CheckButton_CheckedChanged(sender As Object, e As EventArgs) Handles CheckButtonOnlySUPs.CheckedChanged, CheckButtonOnlyREPs.CheckedChanged, CheckButtonOnlyGERs.CheckedChanged

        Dim tipoColaborador As String = Nothing

        If sender Is CheckButtonOnlyGERs Then
            tipoColaborador = "GERENTES"
        ElseIf sender Is CheckButtonOnlyREPs Then
            tipoColaborador = "COLABORADORES"
        ElseIf sender Is CheckButtonOnlySUPs Then
            tipoColaborador = "SUPERVISORES"
        End If

        Try
            preparaInformacion(tipoColaborador)
            ' Clears every check after the reload, so selections made before filtering are dropped
            ' and recipients must be chosen again.
            eliminartodosChecksenListBox(ListBox_ColaboradoresContactosNotificaciones)
            registraLogConeccionyAccion(vg_usuario, "Filtró tipo de colaboradores para enviar por notificaciones, a: " & tipoColaborador)
        Catch bEx As BusinessP360Exception
            Dim strErrorMessage As String = bEx.errorP360Mensaje
            registraLogConeccionyAccion(vg_usuario, strErrorMessage & MethodBase.GetCurrentMethod().Name)
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, bEx.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            Dim errorMessage = vbCrLf & "Error general proceso de generación de reportes." & vbCrLf
            Throw New Exception(errorMessage, ex)
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

End Class
