' Holds the save, grid and ribbon handlers of the forecast accuracy adjustment form. Saving pushes
' or discards pending edits, recalculates accuracy for the forecast_id of the first grid row, then
' refills the view dataset in the query mode held in v_modalidadActualConsultaTipo and
' v_modalidadActualConsultaCodigo. The item selector sets that mode. Grid handlers stamp
' vg_usuario on edited rows, limit some edits to two admin user names, compute custom summaries
' and show a range tooltip for the accumulated FAV column. An admin-only button closes branches
' for a forecast under a typed version label.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.ComponentModel
Imports System.Data.SqlClient

Partial Public Class frmAjustesForecastAccuracy
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' The answer is asked before Validate and EndEdit, but the pending edit is committed either
    ''' way. That lets Yes send it to the database and No roll it back with everything else.
    ''' </summary>
    Private Sub BarButtonItemSaveData_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemSaveData.ItemClick
        Try
            v_detalleAlertaUsuario = "Se procederá a grabar la información del forecast. ¿Desea guardar los cambios efectuados?"
            Dim v_alerta_grabar_data As Integer
            ' With MsgBoxStyle.YesNo the result can only be vbYes or vbNo, so the If/ElseIf below
            ' handles every outcome.
            v_alerta_grabar_data = MsgBox(v_detalleAlertaUsuario, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)

            ' Validate forces the grid's active editor to post its value before EndEdit, so the
            ' last cell typed in is part of the update.
            Me.Validate()
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            ' Without EndEdit, the row being edited would stay a proposed version and Update would
            ' skip it.
            TFORECASTACCURACYMETRICSBindingSource.EndEdit()
            If v_alerta_grabar_data = vbYes Then
                ' Update writes only rows whose RowState is Added, Modified or Deleted, then
                ' accepts them.
                T_FORECAST_ACCURACY_METRICSTableAdapter.Update(Me.DS_T_FORECAST_ACCURACY_METRICS)

                registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodBase.GetCurrentMethod().Name)
                despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)

            ElseIf v_alerta_grabar_data = vbNo Then
                ' RejectChanges restores every table in the dataset to its last accepted values,
                ' including the row just committed by EndEdit.
                Me.DS_T_FORECAST_ACCURACY_METRICS.RejectChanges()

            End If

            ' The forecast_id comes from the first visible grid row, so it follows the current
            ' sort and filter. With an empty grid, 0 is passed on.
            Dim v_forecast_id As Integer = 0
            If Me.GridViewForecastAccuracy.RowCount > 0 Then
                v_forecast_id = Convert.ToInt32(Me.GridViewForecastAccuracy.GetRowCellValue(0, "forecast_id"))
            End If
            ' Recalculation and the reload below run whether the user chose Yes or No.
            DB_ForecastAccuracyRecalculation(v_forecast_id)

            If v_modalidadActualConsultaTipo = "Todos" Then
                Me.V_FORECAST_ACCURACY_METRICSTableAdapter.Fill(Me.DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICS)
            ElseIf v_modalidadActualConsultaTipo = "linea" Then
                Me.V_FORECAST_ACCURACY_METRICSTableAdapter.FillBy_Codlinea(Me.DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICS, v_modalidadActualConsultaCodigo)
            ElseIf v_modalidadActualConsultaTipo = "Item" Then
                Me.V_FORECAST_ACCURACY_METRICSTableAdapter.FillBy_ItemIDs(Me.DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICS, v_modalidadActualConsultaCodigo)
            End If
            cerrarP360WaitForm()

        Catch ex As SqlException
            cerrarP360WaitForm()
            ' The wait form is closed before the SQL alert, so the alert is not hidden behind it.
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex.Number, ex.Message, ex.Procedure)

        Catch ex As Exception
            ' A ConstraintException is raised by the dataset itself, for example a duplicate key
            ' or a null in a required column. It gets a generic alert instead of the exception
            ' text.
            If TypeOf ex Is System.Data.ConstraintException Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Error al grabar informacion del forecast", String.Empty, "Alerta")
            Else
                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End If
            ' Any non-SQL failure keeps the pending edits in the table dataset, so the user can
            ' correct them and save again.
        Finally
            ' cerrarP360WaitForm is called again here on every path, so the form is closed even on
            ' the constraint branch.
            cerrarP360WaitForm()
        End Try
    End Sub
    ''' <summary>
    ''' Stamps the current user on any row whose other columns are edited, so the saved row records
    ''' who changed it last.
    ''' </summary>
    Private Sub GridViewForecastAccuracy_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles GridViewForecastAccuracy.CellValueChanged
        Try
            Dim view As GridView = CType(sender, GridView)
            ' Leaving out the usuario column stops the stamp from re-raising this event for
            ' itself. Negative row handles, such as group rows, are ignored.
            If e.RowHandle >= 0 AndAlso e.Column.FieldName <> "usuario" Then
                view.SetRowCellValue(e.RowHandle, view.Columns("usuario"), vg_usuario)
            End If
        Catch ex As Exception
            MessageBox.Show("Error al actualizar el campo 'usuario': " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' One handler serves two custom summaries. A group summary on forecast_accuracy counts the
    ''' rows where the value is True. Every other custom summary averages the numeric values it
    ''' sees.
    ''' </summary>
    Private Sub GridViewForecastAccuracy_CustomSummaryCalculate(sender As Object, e As DevExpress.Data.CustomSummaryEventArgs) Handles GridViewForecastAccuracy.CustomSummaryCalculate
        ' The Static counters outlive each call and are shared by every summary this handler
        ' computes. They stay correct only because each summary runs Start, Calculate and Finalize
        ' in sequence, and Start resets them.
        Static forecast_accuracy_count As Integer = 0
        Static forecast_accuracy_group_count As Integer = 0

        Select Case e.SummaryProcess
            Case DevExpress.Data.CustomSummaryProcess.Start
                ' Total and counters start at zero for each summary. Without this reset, one
                ' group's count would carry into the next.
                e.TotalValue = 0
                forecast_accuracy_count = 0
                forecast_accuracy_group_count = 0

            Case DevExpress.Data.CustomSummaryProcess.Calculate
                ' Validar si el resumen es para la columna 'forecast_accuracy' y pertenece a un grupo
                If e.IsGroupSummary AndAlso e.Item.FieldName = "forecast_accuracy" Then
                    ' Only a True value is counted. False or null rows add nothing, so a group
                    ' whose rows are True, False, True shows 2.
                    If e.FieldValue IsNot Nothing AndAlso e.FieldValue = True Then
                        forecast_accuracy_group_count += 1
                    End If
                Else
                    ' Values that are non-numeric or Nothing are skipped and do not add to the
                    ' divisor. For 80, 90 and a blank cell, the total is 170 and the count is 2.
                    If e.FieldValue IsNot Nothing AndAlso IsNumeric(e.FieldValue) Then
                        Dim value As Decimal = Convert.ToDecimal(e.FieldValue)
                        e.TotalValue = Convert.ToDecimal(e.TotalValue) + value
                        forecast_accuracy_count += 1
                    End If
                End If

            Case DevExpress.Data.CustomSummaryProcess.Finalize
                If e.IsGroupSummary AndAlso e.Item.FieldName = "forecast_accuracy" Then
                    e.TotalValue = forecast_accuracy_group_count
                Else
                    ' Finalize divides the running total by the count, so 170 / 2 gives 90. With
                    ' no numeric values the result is 0 rather than a division by zero.
                    e.TotalValue = If(forecast_accuracy_count > 0, Convert.ToDecimal(e.TotalValue) / forecast_accuracy_count, 0D)
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Decides whether the focused cell may open an editor. Setting e.Cancel to True keeps the cell
    ''' read-only for this attempt only.
    ''' </summary>
    Private Sub GridViewForecastAccuracy_ShowingEditor(sender As Object, e As CancelEventArgs) Handles GridViewForecastAccuracy.ShowingEditor
        Try
            Dim view As GridView = CType(sender, GridView)
            Dim focusedColumn As String = view.FocusedColumn.FieldName
            Dim rowHandle As Integer = view.FocusedRowHandle

            ' forecast_excepcion is editable only when the upper-cased vg_usuario is ADMINFC or
            ' SUPERADMIN, whatever the row's date.
            If focusedColumn = "forecast_excepcion" Then
                ' Obtener el usuario actual
                Dim currentUser As String = vg_usuario.ToUpper()

                ' Lista de administradores autorizados
                Dim AdminUsers As New List(Of String) From {"ADMINFC", "SUPERADMIN"}

                ' Validar si el usuario actual es un administrador autorizado
                If Not AdminUsers.Contains(currentUser) Then
                    MsgBox("La columna 'Excepción de Forecast' solo puede ser editada por usuarios administradores.", MsgBoxStyle.Exclamation, "Acceso Restringido")
                    e.Cancel = True
                End If
            Else
                ' Every other column is gated by fecha_ord. When it is missing or not a Date, no
                ' restriction applies.
                Dim cellValue As Object = view.GetRowCellValue(rowHandle, "fecha_ord")
                Dim fecha As Date

                If cellValue Is Nothing OrElse TypeOf cellValue IsNot Date Then
                Else
                    fecha = CDate(cellValue)
                End If

                If cellValue IsNot Nothing AndAlso TypeOf cellValue Is Date Then
                    ' The cutoff is today plus vg_meses_seguridad_forecast months. With a value of
                    ' 2, a row one month ahead is locked for non-admins, and a row three months
                    ' ahead can be edited by anyone.
                    Dim fechaFiltroFuturas As Date = Date.Now.Date.AddMonths(vg_meses_seguridad_forecast)

                    If fecha < fechaFiltroFuturas Then
                        Dim currentUser As String = vg_usuario.ToUpper()

                        Dim AdminUsers As New List(Of String) From {"ADMINFC", "SUPERADMIN"} ' Administradores autorizados
                        If Not AdminUsers.Contains(currentUser) Then
                            MsgBox("Solo los usuarios administradores de Forecast pueden editar registros con fecha anterior a " & fechaFiltroFuturas.ToString("dd/MM/yyyy") & " para esta columna.", MsgBoxStyle.Exclamation, "Acceso Restringido por Fecha")
                            e.Cancel = True
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any failure while checking, such as no focused column, cancels the edit instead of
            ' letting it through.
            MsgBox("Error al validar permisos de edición: " & ex.Message, MsgBoxStyle.Critical, "Error de Validación")
            e.Cancel = True
        End Try
    End Sub
    ''' <summary>
    ''' Builds the tooltip only for FAV_acumulado cells that have both a value and a fecha_ord. In
    ''' every other case e.Info is left unset, so no tooltip appears.
    ''' </summary>
    Private Sub ToolTipControllerForecastAccuyacy_GetActiveObjectInfo(sender As Object, e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs) Handles ToolTipControllerForecastAccuyacy.GetActiveObjectInfo
        If e.SelectedControl IsNot Me.GridViewForecastAccuracy.GridControl Then Return

        Dim info As DevExpress.Utils.ToolTipControlInfo = Nothing
        ' GetViewAt can return Nothing when the pointer is outside any view, for example over an
        ' empty area.
        Dim view As GridView = Me.GridViewForecastAccuracy.GridControl.GetViewAt(e.ControlMousePosition)

        If view Is Nothing Then Return ' Verificar si la vista es válida

        ' Determinar la celda bajo el cursor del ratón
        Dim hitInfo As GridHitInfo = view.CalcHitInfo(e.ControlMousePosition)

        ' Verificar si estamos sobre una celda de la columna FAV_acumulado
        If hitInfo.InRowCell AndAlso hitInfo.Column.FieldName = "FAV_acumulado" Then
            Dim storedValue As Object = view.GetRowCellValue(hitInfo.RowHandle, hitInfo.Column)
            Dim fechaOrdValue As Object = view.GetRowCellValue(hitInfo.RowHandle, view.Columns("fecha_ord"))

            ' The CDate and Convert.ToDecimal calls below need both values non-null and not
            ' DBNull.
            If storedValue IsNot Nothing AndAlso Not IsDBNull(storedValue) AndAlso fechaOrdValue IsNot Nothing AndAlso Not IsDBNull(fechaOrdValue) Then
                Dim fechaOrd As Date = CDate(fechaOrdValue)
                ' Rango de seis meses que termina en el mes anterior a la fecha del registro
                Dim mesActual As Date = New Date(fechaOrd.Year, fechaOrd.Month, 1).AddDays(-1) ' Último día del mes anterior
                ' For a fecha_ord in July, mesActual is the last day of June and mes1 is the first
                ' day of January. The text then names January to June, with month names in the
                ' current culture.
                Dim mes1 As Date = mesActual.AddDays(1 - mesActual.Day).AddMonths(-5) ' Primer día del mes inicial
                Dim mes2 As Date = mesActual ' Mes final

                ' Crear texto del tooltip
                Dim tooltipText As String = $"FAV Acumulado ({mes1:MMMM yyyy} a {mes2:MMMM yyyy}) = {Convert.ToDecimal(storedValue):F2}"
                ' The object key combines hit area, row handle and column, so moving to another
                ' cell gives a new key and refreshes the tooltip text.
                info = New DevExpress.Utils.ToolTipControlInfo(hitInfo.HitTest.ToString & hitInfo.RowHandle.ToString & hitInfo.Column.ToString, tooltipText)
            End If
        End If

        If info IsNot Nothing Then e.Info = info
    End Sub
    ''' <summary>
    ''' Closes branches for the loaded forecast. The user must be an admin, a forecast_id above zero
    ''' must exist, a non-blank version must be typed, and the user must confirm.
    ''' </summary>
    Private Sub BarButtonItemCierreBranches_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItemCierreBranches.ItemClick
        Try
            ' Validar si el usuario actual es administrador
            If vg_usuario.ToUpper <> "ADMINFC" AndAlso vg_usuario.ToUpper <> "SUPERADMIN" Then
                MsgBox("Usuario no autorizado para ejecutar el proceso de cierre Forecast Accuracy.", vbExclamation, "Acceso denegado")
                Return
            End If

            ' Obtener el valor del forecast_id
            Dim v_forecast_id As Integer = 0
            ' Unlike the save handler, this reads the first row of the table dataset rather than
            ' the grid, so grid sorting does not change the forecast_id used.
            If Me.DS_T_FORECAST_ACCURACY_METRICS.T_FORECAST_ACCURACY_METRICS.Rows.Count > 0 Then
                v_forecast_id = Convert.ToInt32(Me.DS_T_FORECAST_ACCURACY_METRICS.T_FORECAST_ACCURACY_METRICS.Rows(0)("forecast_id"))
            End If

            'Si logro obtener el FI
            If v_forecast_id > 0 Then
                'Capturo la versión antes de hacer el cierre e informar al usuario
                Dim v_version As String = InputBox("Por favor, ingrese la versión para el cierre de branches:", "Ingresar Versión")

                ' Cancelling the InputBox returns an empty string, so a cancel ends at the
                ' "version required" message.
                If Not String.IsNullOrWhiteSpace(v_version) Then
                    v_detalleAlertaUsuario = $"Se procederá a cerrar el branch para el forecast. {v_forecast_id}. ¿Desea guardar los cambios efectuados?"
                    Dim v_alerta_cerrar_branches As Integer = MsgBox(v_detalleAlertaUsuario, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                    If v_alerta_cerrar_branches = vbYes Then
                        abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                        ' The database call returns the message text that is shown to the user
                        ' afterwards.
                        Dim v_mensaje_cierre_branches As String = DB_ForecastAccuracyCierreBranches(v_forecast_id, v_version, vg_usuario) ' Pasar la versión al procedimiento correspondiente

                        cerrarP360WaitForm()
                        despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_informacionGrabadaexitosamente, v_mensaje_cierre_branches, String.Empty, "informacion")
                    End If
                Else
                    MsgBox("Debe ingresar una versión válida para proceder.", vbExclamation, "Versión requerida")
                End If
            Else
                MsgBox("No se encontró un forecast_id válido.", vbExclamation, "Error")
            End If

        Catch ex As SqlException
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex.Number, ex.Message, ex.Procedure)
            cerrarP360WaitForm()
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            cerrarP360WaitForm()
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
    Private Sub CheckedComboBoxEditItems_EditValueChanged(sender As Object, e As EventArgs) Handles CheckedComboBoxEditItems.EditValueChanged
        Try
            Dim editor As CheckedComboBoxEdit = CType(sender, CheckedComboBoxEdit)
            ' The EditValue is read as a comma-separated list and each entry is trimmed, so " A1,
            ' B2" becomes "A1,B2". That string is stored as the query code, and a later save
            ' reloads the data through FillBy_ItemIDs with it.
            Dim selectedValue As Object = editor.EditValue

            ' Verificar si hay un valor seleccionado
            If selectedValue IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(selectedValue.ToString()) Then
                ' Actualizar la modalidad de consulta
                v_modalidadActualConsultaTipo = "Item"

                ' Obtener los IDs de los ítems seleccionados
                Dim itemsIDs As String = String.Join(",", selectedValue.ToString().Split(","c).Select(Function(x) x.Trim()))

                ' Guardar los IDs de los ítems seleccionados
                v_modalidadActualConsultaCodigo = itemsIDs

                ' Cargar los datos de los ítems seleccionados
                cargainicialDatosformularioByItemIDs(itemsIDs)
                ' The spreadsheet is rebuilt right after the item reload so it shows the same rows
                ' as the grid.
                ProcessDataAndBindSpreadsheetControl()

                Dim info As String = "Se presenta la información para los siguientes ítems: " & itemsIDs
                ' With an empty selection, the query mode and code keep their previous values, and
                ' a later save still reloads the earlier selection.
                despliegaAlertaP360(Me, info, info, String.Empty, My.Resources.info_icon32)
            Else
                ' Mostrar mensaje si no hay selección
                despliegaAlertaP360(Me, "Ningún ítem ha sido seleccionado.", "Por favor seleccione al menos un ítem para mostrar la información.", String.Empty, My.Resources.info_icon32)
            End If

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub

End Class
