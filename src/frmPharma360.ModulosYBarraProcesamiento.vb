' Event handlers and helpers for the main ribbon form. They open secondary forms for the version
' chosen in the active combo or the module list, change the user password, drive the status-bar
' marquee, size the filter splitters when the tab resizes, enable the visit-quota fields and save
' a forecast-accuracy version. Most handlers share one pattern: abrirP360WaitForm opens a wait
' form, the Finally block calls cerrarP360WaitForm, and errors go to
' despliegaAlertaP360yMessageBox. A BusinessP360Exception shows its own errorP360Mensaje, and any
' other exception is formatted by LeeExcepcion. The handlers read form-wide state such as
' vg_ComboActivoP360 and vg_usuario.
Imports System.Data.SqlClient
Imports Seguridad

Imports DevExpress.Utils.Win
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraNavBar


Imports System.Net.Mime.MediaTypeNames

Partial Public Class frmPharma360
    Inherits RibbonForm


    ''' <summary>
    ''' Opens the configuration viewer that matches whichever version combo is currently held in
    ''' vg_ComboActivoP360, passing it the force id and code parsed from the combo text.
    ''' </summary>
    Private Sub btnVisualizarGridData_Click(sender As Object, e As EventArgs) Handles btnVisualizarGridData.Click

        Try
            ' The control's Name, not its selected value, decides which viewer opens, so renaming
            ' a combo in the designer means updating the Case labels below.
            Dim nombreControInicialHistActualizaciones As String = vg_ComboActivoP360.Name


            ' This check runs before the wait form opens. Exit Sub still passes through Finally,
            ' so cerrarP360WaitForm runs there too.
            If vg_ComboActivoP360.SelectedIndex = -1 Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "No ha seleccionado una versión válida para mostrar su configuración.", String.Empty, "error")
                Exit Sub
            End If

            Dim pIdFuerza As Integer
            Dim pCodigoFuerza As String


            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            Select Case nombreControInicialHistActualizaciones
                Case "cmbVersionSegmentosCompetitivosFuerzaVentas_SellOut", "cmbVersionSegmentos_Mercado", "cmbVersionSegmentos_RX"
                    ' The text is split at its first "-": the part after it becomes the integer id
                    ' and the part before it the code. For example, "FV01-12" gives code "FV01"
                    ' and id 12. Text with no "-", or with a non-numeric tail, makes the
                    ' conversion or Substring throw, and the general Catch reports it.
                    pIdFuerza = vg_ComboActivoP360.Text.Substring(vg_ComboActivoP360.Text.IndexOf("-") + 1)
                    pCodigoFuerza = vg_ComboActivoP360.Text.Substring(0, vg_ComboActivoP360.Text.IndexOf("-"))
                    Dim frmColaboradoresxSegmento As New frmColaboradoresxSegmento
                    'Muestra formulario secundario
                    frmColaboradoresxSegmento.Show(pIdFuerza, pCodigoFuerza)
                Case "cmbVersionRegionesVisitaFuerzaVentas_SellOut"
                    pIdFuerza = vg_ComboActivoP360.Text.Substring(vg_ComboActivoP360.Text.IndexOf("-") + 1)
                    pCodigoFuerza = vg_ComboActivoP360.Text.Substring(0, vg_ComboActivoP360.Text.IndexOf("-"))
                    Dim frmColaboradoresxPoblacion As New frmColaboradoresxPoblacion
                    'Muestra formulario secundario
                    frmColaboradoresxPoblacion.Show(pIdFuerza, pCodigoFuerza)

                ' Both plan-exclusion combos open frmAdministracionPlanExclusion, and they differ
                ' only in the string passed to Show. No force id is parsed for them.
                Case "cmbVersionPlanesExclusion_SellOut"

                    Dim frmPlanExclusion As New frmAdministracionPlanExclusion

                    'Muestra formulario secundario
                    frmPlanExclusion.Show("aun no implementado")
                Case "cmbVersionBloquesTerritoriales_Mercado"
                    pIdFuerza = vg_ComboActivoP360.Text.Substring(vg_ComboActivoP360.Text.IndexOf("-") + 1)
                    pCodigoFuerza = vg_ComboActivoP360.Text.Substring(0, vg_ComboActivoP360.Text.IndexOf("-"))
                    Dim frmColaboradoresxBrickxSegmento As New frmColaboradoresxBrickxSegmento
                    'Muestra formulario secundario
                    frmColaboradoresxBrickxSegmento.Show(pIdFuerza, pCodigoFuerza)

                Case "cmbVersionPlanesExclusion_Comisiones"

                    Dim frmPlanExclusionComisiones As New frmAdministracionPlanExclusion

                    'Muestra formulario secundario
                    frmPlanExclusionComisiones.Show("")

                ' These versions have no configuration viewer, so only an informational alert is
                ' shown.
                Case "cmbVersionData_SellOut", "cmbVersionData_RX", "cmbVersionPresentacionesxSegmento_RX", "cmbVersionFicheroMedico_RX", "cmbVersionData_Comisiones", "cmbVersionModelo_Comisiones", "cmbVersionData_Mercado", "cmbVersionPresentacionesxSegmento_Mercado"
                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "No existe información de configuración para mostrar.", String.Empty, "informacion")
            End Select
            ' This runs after every Case and also when the combo name matches no Case. The button
            ' is therefore hidden even when nothing was opened.
            btnVisualizarGridData.Visible = False

            cerrarP360WaitForm()
        Catch ex As BusinessP360Exception

            ' The wait form is closed here and again in Finally, so each error path calls
            ' cerrarP360WaitForm twice.
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

    Private Sub BarButtonItemChangeUserPassword_ItemClick(sender As Object, e As ItemClickEventArgs)

        Try
            'Mostrar formulario de cambiar password de usuario
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
            ' Access depends on the "OperadorGeneralSistemaFunc" permission. Without it, the alert
            ' text is fetched through RetrieveSecurity.DataLayer.GetString rather than from the
            ' resource file.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                ' The log entry ends with this method's own name, obtained by reflection.
                registraLogConeccionyAccion(vg_usuario, "Ingresa a funcionalidad de cambio de contraseña: " & System.Reflection.MethodBase.GetCurrentMethod().Name)
                frmCambiarPassword.Show()
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
            cerrarP360WaitForm()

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
    ''' Starts or stops the marquee bar in the status area. Only the exact lowercase strings
    ''' "inicia" and "detiene" have an effect; any other value leaves the bar unchanged.
    ''' </summary>
    Public Sub IniciaoDetieneBarraProcesamientoP360(tipo As String)

        Try

            ' A Nothing value for tipo throws here, and the Catch turns that into an error alert.
            If tipo.Equals("inicia") Then
                Me.RepositoryItemMarqueeProgressBarP360.MarqueeAnimationSpeed = 100
                Me.RepositoryItemMarqueeProgressBarP360.Stopped = False
                Me.BarEditItemP360Processing.Caption = "P360° is working ..."
            ElseIf tipo.Equals("detiene") Then
                Me.RepositoryItemMarqueeProgressBarP360.Stopped = True
                Me.BarEditItemP360Processing.Caption = "P360° is ready"
            End If
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, "IniciaoDetieneBarraProcesamientoP360".ToString() & " - " & LeeExcepcion(ex), String.Empty, "Error")
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Returns one field of the lookup row behind a grid cell: the cell's stored value is used as
    ''' the key into the column's search lookup editor.
    ''' </summary>
    Private Function GetColumnValueFromLookUpEdit(ByVal lookupColumnField As String,
                        ByVal view As GridView, ByVal gridColumnField As String,
                        ByVal rowHandle As Integer) As Object

        'Recupera un valor de un campo de datos perteneciente a la misma "lista" que se está mostrando en un control rejilla
        Dim lookupEdit As RepositoryItemSearchLookUpEdit = CType(view.Columns(gridColumnField).ColumnEdit, RepositoryItemSearchLookUpEdit)
        ' Nothing is returned when the column has no editor or the key matches no lookup row. An
        ' editor of another type makes CType throw instead.
        If (lookupEdit IsNot Nothing) Then
            ' The cell holds the key value, not the displayed text, so it is passed straight to
            ' GetRowByKeyValue.
            Dim lookupRowHandle As Object = view.GetRowCellValue(rowHandle, gridColumnField)
            ' The cast assumes the lookup's data source yields DataRowView rows, as a DataTable or
            ' DataView does.
            Dim row As DataRowView = CType(lookupEdit.GetRowByKeyValue(lookupRowHandle), DataRowView)
            If (row IsNot Nothing) Then
                Return row(lookupColumnField)
            End If
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Opens the module picked from the ribbon's module list, then resets the list to "Ninguno" so
    ''' the same module can be picked again.
    ''' </summary>
    Private Sub BarEditItemP360ModulesList_EditValueChanged(sender As Object, e As EventArgs) Handles BarEditItemP360ModulesList.EditValueChanged

        Dim newListSegmentoSelected As String
        newListSegmentoSelected = CStr(Me.BarEditItemP360ModulesList.EditValue)

        Try
            ' "Ninguno" is the idle value. Exit Try skips the work but still runs Finally.
            If newListSegmentoSelected.Equals("Ninguno") Then
                Exit Try
            End If

            Dim item As BarEditItem = CType(sender, BarEditItem)
            Dim edit As RepositoryItemSearchLookUpEdit = item.Edit
            ' If the key matches no row, row is Nothing and the next line throws, which the Catch
            ' reports.
            Dim row As DataRowView = CType(edit.GetRowByKeyValue(newListSegmentoSelected), DataRowView)
            Dim TipoAperturaFormularioP360, nombreFormularioP360 As String

            TipoAperturaFormularioP360 = row("module_type")
            nombreFormularioP360 = String.Empty
            abrirP360WaitForm("Abiendo el módulo seleccionado ...")

            Select Case TipoAperturaFormularioP360
                Case "form"

                    nombreFormularioP360 = row("module_uri")

                    ' The collaborator profile form is built directly and shown with "HEREDAR
                    ' CONFIGURACION". Every other form name is resolved by ShowFormByName.
                    If nombreFormularioP360.Contains("frmPerfil360Colaborador") Then
                        Dim frmPerfil360ColaboradorGlobal As New frmPerfil360Colaborador
                        'Muestra formulario secundario
                        frmPerfil360ColaboradorGlobal.Show("HEREDAR CONFIGURACION")

                    Else
                        ShowFormByName(nombreFormularioP360)
                    End If

                ' A "tab" module opens nothing, but the log and minimize steps below still run,
                ' logging an empty module name.
                Case "tab"


            End Select
            registraLogConeccionyAccion(vg_usuario, "Ejecutó a invocación de formulario desde la sección módulo P360, para el módulo: " & nombreFormularioP360)
            ' The main window is minimized so the opened module is in front. This happens for
            ' every module type that gets past the lookup.
            Me.WindowState = FormWindowState.Minimized

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, "IniciaoDetieneBarraProcesamientoP360".ToString() & " - " & LeeExcepcion(ex), String.Empty, "Error")
        Finally
            Dim newListSegmentoSelectedCleaned As String
            newListSegmentoSelectedCleaned = "Ninguno"
            ' Setting EditValue back to "Ninguno" can raise EditValueChanged again. That nested
            ' call stops at the "Ninguno" check above.
            Me.BarEditItemP360ModulesList.EditValue = newListSegmentoSelectedCleaned
            cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Opens a fresh password-change window, with no permission check. cerrarP360WaitForm is still
    ''' called even though no wait form is opened here.
    ''' </summary>
    Private Sub BarButtonItemUserPassword_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemUserPassword.ItemClick
        Try
            Dim _formchangepass As New frmCambiarPassword
            'Muestra formulario secundario
            _formchangepass.Show()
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
    ''' Recomputes the splitter positions of the general-filters user control from the tab width
    ''' whenever the tab resizes. Any exception is discarded without a message.
    ''' </summary>
    Private Sub xtp_FiltrosGeneralesCubosInformacion_Resize(sender As Object, e As EventArgs) Handles xtp_FiltrosGeneralesCubosInformacion.Resize

        Try
            'Obtiene el ancho de la pestaña de contenedor.
            Dim anchoContenedorControlPestaña As Integer = xtp_FiltrosGeneralesCubosInformacion.Width
            Dim anchoPanel1 As Integer
            Dim anchoPanel2 As Integer
            ' The products are Doubles assigned to Integer, so VB rounds them. For example, width
            ' 1000 gives 120, and width 1005 gives 120.6, rounded to 121.
            anchoPanel1 = anchoContenedorControlPestaña * 0.12
            ' The right panel gets the width minus the left panel minus another 12%. Width 1000
            ' gives 1000 - 120 - 120 = 760, and the lower splitters then sit at 200, 200 and 400.
            anchoPanel2 = (anchoContenedorControlPestaña - anchoPanel1) - (anchoContenedorControlPestaña * 0.12)
            UserControlFiltrosGeneralesPrincipal.SplitContainerControl_SuperiorModulosIzquierda.SplitterPosition = anchoPanel1
            UserControlFiltrosGeneralesPrincipal.SplitContainerControl_SuperiorModulosDerecha.SplitterPosition = anchoPanel2
            UserControlFiltrosGeneralesPrincipal.SplitContainerControl_Inferior1_Fechas.SplitterPosition = anchoContenedorControlPestaña * 0.2
            UserControlFiltrosGeneralesPrincipal.SplitContainerControl_Inferior2_Segmentos.SplitterPosition = anchoContenedorControlPestaña * 0.2
            UserControlFiltrosGeneralesPrincipal.SplitContainerControl_Inferior3_EquiposFFVV.SplitterPosition = anchoContenedorControlPestaña * 0.4

        Catch ex As Exception
        Finally
        End Try

    End Sub


    Private Sub PerfilPrescriptivo_Click(sender As Object, e As EventArgs)
        ' Muestra formulario secundario
        Dim frm As New frmAnalyticBI
        frm.Show()
    End Sub

    Private Sub APMsAsociados_Click(sender As Object, e As EventArgs)
        Dim frm As New frmCambiarPassword
        frm.Show()
    End Sub

    ''' <summary>
    ''' Shows which visit-quota fields can be edited: index 0 allows daily quotas and index 1 allows
    ''' monthly quotas.
    ''' </summary>
    Private Sub RadioGroupModalidadCuotasVisitas_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroupModalidadCuotasVisitas.SelectedIndexChanged
        Try
            ' All four fields are disabled first, so any other index, such as -1 for no selection,
            ' leaves them all disabled.
            Me.VISITAS_PREVISTAS_DIARIAS_MEDICOS_TextEdit.Enabled = False
            Me.VISITAS_PREVISTAS_DIARIAS_CLIENTES_TextEdit.Enabled = False
            Me.VISITAS_PREVISTAS_MENSUALES_MEDICOS_TextEdit.Enabled = False
            Me.VISITAS_PREVISTAS_MENSUALES_CLIENTES_TextEdit.Enabled = False
            If Me.RadioGroupModalidadCuotasVisitas.SelectedIndex = 0 Then
                Me.VISITAS_PREVISTAS_DIARIAS_MEDICOS_TextEdit.Enabled = True
                Me.VISITAS_PREVISTAS_DIARIAS_CLIENTES_TextEdit.Enabled = True
                Me.VISITAS_PREVISTAS_MENSUALES_MEDICOS_TextEdit.Enabled = False
                Me.VISITAS_PREVISTAS_MENSUALES_CLIENTES_TextEdit.Enabled = False
            End If
            If Me.RadioGroupModalidadCuotasVisitas.SelectedIndex = 1 Then
                Me.VISITAS_PREVISTAS_DIARIAS_MEDICOS_TextEdit.Enabled = False
                Me.VISITAS_PREVISTAS_DIARIAS_CLIENTES_TextEdit.Enabled = False
                Me.VISITAS_PREVISTAS_MENSUALES_MEDICOS_TextEdit.Enabled = True
                Me.VISITAS_PREVISTAS_MENSUALES_CLIENTES_TextEdit.Enabled = True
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
    ''' On every page change, whichever page is selected, this refills the audit-cutoff combo from
    ''' the "DATA_DDD" business process and highlights it with the call-to-action colour.
    ''' </summary>
    Private Sub xtb_GeneradorDistribucion_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles xtb_GeneradorDistribucion.SelectedPageChanged
        Try
            Call LLenaSelector_WinComboBox_FechaAnioMes_DesdeProcesoNegocio(cmbVersion_ForecastingCorteAuditoriaMercado, "DATA_DDD")
            cmbVersion_ForecastingCorteAuditoriaMercado.BackColor = estableceFocoComponenteCallToActionP360()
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
    ''' Saves a new forecast-accuracy version from the form's parameters. It runs on every
    ''' CheckedChanged, so both checking and unchecking the button trigger a save.
    ''' </summary>
    Private Sub btnVersionGrabaForecast_CheckedChanged_1(sender As Object, e As EventArgs) Handles btnVersionGrabaForecast.CheckedChanged
        Try
            ' Obtener los valores de los controles
            Dim versionForecasting As String = Me.TextBox_Forecast_Version.Text
            Dim metodoForecasting As String = Me.RadioGroup_ForecastingMetodo.Text
            Dim periodoForecasting As String = Me.RadioGroup_ForecastingPeriodo.Text
            Dim DesagregacionForecasting As String = Me.RadioGroup_ForecastingDesagregacion.Text
            Dim CalculoFullAccuracy As Boolean = False
            ' The flag stays False unless the radio text parses as a Boolean. A successful parse
            ' assigns the same value again.
            If Boolean.TryParse(Me.RadioGroup_Forecast_FullAccuracy.Text, CalculoFullAccuracy) Then CalculoFullAccuracy = Me.RadioGroup_Forecast_FullAccuracy.Text
            Dim IntervaloConfianza As Decimal = 0.0
            ' The interval is typed as a percentage, so "95" becomes 0.95. Text that does not
            ' parse leaves 0.
            If Decimal.TryParse(Me.TextEdit_Forecast_intervalo_confianza.Text, IntervaloConfianza) Then IntervaloConfianza = IntervaloConfianza / 100
            Dim FechaCorteAuditoria As Date
            ' "01-" is prefixed so a month-year value from the combo parses as the first day of
            ' that month. If parsing fails, TryParse leaves Date.MinValue, and that value appears
            ' in the parameter text.
            If Date.TryParse("01" + "-" + Me.cmbVersion_ForecastingCorteAuditoriaMercado.Text, FechaCorteAuditoria) Then FechaCorteAuditoria = "01" + "-" + Me.cmbVersion_ForecastingCorteAuditoriaMercado.Text
            ' Validar que se hayan seleccionado los parámetros necesarios
            If String.IsNullOrWhiteSpace(versionForecasting) Then
                MessageBox.Show("Por favor, ingrese la versión del pronóstico.", "Advertencia", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            ' The checks run in order (version, method, period, disaggregation), and only the
            ' first empty field is reported. Return still passes through Finally.
            If String.IsNullOrWhiteSpace(metodoForecasting) Then
                MessageBox.Show("Por favor, seleccione el método de forecasting.", "Advertencia", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            If String.IsNullOrWhiteSpace(periodoForecasting) Then
                MessageBox.Show("Por favor, seleccione el periodo de forecasting.", "Advertencia", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            If String.IsNullOrWhiteSpace(DesagregacionForecasting) Then
                MessageBox.Show("Por favor, seleccione la desagregación de forecasting.", "Advertencia", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            ' This readable summary of the chosen parameters is stored with the version, and a
            ' description string is built around it.
            Dim ParametroForecasting As String = String.Format("Método: {0}, Periodo: {1}, Desagregación: {2}, Fecha Corte Auditoría: {3}", metodoForecasting, periodoForecasting, DesagregacionForecasting, FechaCorteAuditoria.ToShortDateString())
            Dim DescripcionParamtetroForecasting As String = String.Format("Detalle de la versión para {0}", ParametroForecasting)
            Dim usuarioActual As String = vg_usuario
            Dim idLinea As Short = 999
            Dim dtFiltroReportes As DataTable = crearTablaFiltroReportes()
            ' The target years checked in the budget-distribution year selector are written into
            ' the filter table as "anio" rows under line id 999.
            registraCampoenTablaFiltroReportesDesdeComboListBOX(CInt(idLinea), "anio", dtFiltroReportes, Me.ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto)
            Dim opcionCRUD As String = "nuevo"
            Dim idLineaForecast As Short = 0
            ' "nuevo" with line id 0 asks the database routine to create a new forecast record,
            ' not update an existing one.
            DB_ForecastAccuracyDataGenerationyCalculation(opcionCRUD, idLineaForecast, dtFiltroReportes, ParametroForecasting, versionForecasting, DescripcionParamtetroForecasting, CalculoFullAccuracy, IntervaloConfianza, usuarioActual)

            ' Mostrar mensaje de éxito
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, $"El pronóstico '{versionForecasting}' se ha grabado correctamente.", String.Empty, "Informacion")
            ' On success the save panel is hidden, the projection-methods group is shown again,
            ' and the version box is cleared, so the next save needs a new version name.
            Me.GroupControlGrabarInformacionForecastAccuracy.Visible = False
            Me.GroupBoxDistribucionPlan_MetodosProyeccion.Visible = True
            Me.TextBox_Forecast_Version.Text = ""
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

End Class
