' Loads the T_FICHERO table into the typed dataset DS_T_FICHERO and shows it in a DevExpress grid
' where cycles can be added, edited, deleted and saved back through T_FICHEROTableAdapter. Every
' toolbar action and the form load first check the "OperadorGeneralSistemaFunc" permission. Two
' grid events apply date rules against today: ShowingEditor blocks editing, and ValidatingEditor
' blocks invalid date values. A cycle whose end date has passed is read-only, a cycle in progress
' may only have its end date extended, and a future cycle is fully editable. The save button is
' enabled by edits and disabled after each save, delete or reload, and it recomputes vigente from
' the dates before writing and reloading the table.
Imports System.ComponentModel
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports Seguridad

''' <summary>
''' The dataset DS_T_FICHERO is the state every handler shares. Its HasChanges value decides whether
''' closing prompts and whether the save button stays enabled after a row is posted.
''' </summary>
Public Class frmGestionCiclosFichero

    ''' <summary>
    ''' Without the permission the form closes right after the alert. Because nothing has been
    ''' loaded at that point, FormClosing finds no changes and does not prompt.
    ''' </summary>
    Private Sub frmGestionCiclosFichero_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.T_FICHEROTableAdapter.Fill(Me.DS_T_FICHERO.T_FICHERO)
                ' vigente is locked because BarButtonItemGrabarInformacion recomputes it from the
                ' dates on every save, which would overwrite any manual value.
                Me.GridViewGestionarCiclosFichero.Columns("vigente").OptionsColumn.AllowEdit = False
                ' The button starts disabled and only CellValueChanged turns it on, so an
                ' untouched grid offers nothing to save.
                Me.BarButtonItemGrabarInformacion.Enabled = False
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
                Me.Close()
            End If
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub


    ''' <summary>
    ''' The prompt appears only when the dataset holds uncommitted inserts, edits or deletions.
    ''' Answering Yes lets the form close and drops them, and answering No cancels the close.
    ''' </summary>
    Private Sub frmGestionCiclosFichero_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.DS_T_FICHERO.HasChanges Then
            Dim nRes As Int32 = MsgBox("Tiene cambios sin grabar. ¿Desea salir de todas formas?", MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
            If nRes = MsgBoxResult.No Then
                e.Cancel = True
            End If
        End If
    End Sub


    ''' <summary>
    ''' Runs when AddNewRow creates the new item row. It stamps the current user and time and starts
    ''' vigente as False; Grabar recomputes vigente at save. The dates are left unset, so the
    ''' null-date check in Grabar stops a save until both are entered.
    ''' </summary>
    Private Sub GridViewGestionarCiclosFichero_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles GridViewGestionarCiclosFichero.InitNewRow
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                Me.GridViewGestionarCiclosFichero.SetRowCellValue(e.RowHandle, Me.GridViewGestionarCiclosFichero.Columns("usuario"), vg_usuario)
                Me.GridViewGestionarCiclosFichero.SetRowCellValue(e.RowHandle, Me.GridViewGestionarCiclosFichero.Columns("nombre"), String.Empty)
                Me.GridViewGestionarCiclosFichero.SetRowCellValue(e.RowHandle, Me.GridViewGestionarCiclosFichero.Columns("descripcion"), String.Empty)
                Me.GridViewGestionarCiclosFichero.SetRowCellValue(e.RowHandle, Me.GridViewGestionarCiclosFichero.Columns("vigente"), False)
                Me.GridViewGestionarCiclosFichero.SetRowCellValue(e.RowHandle, Me.GridViewGestionarCiclosFichero.Columns("fechaTransaccion"), Date.Now)
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Enables saving on any cell edit, even before the grid posts the row into the dataset, when
    ''' HasChanges may still be False.
    ''' </summary>
    Private Sub GridViewGestionarCiclosFichero_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles GridViewGestionarCiclosFichero.CellValueChanged
        Me.BarButtonItemGrabarInformacion.Enabled = True
    End Sub


    ''' <summary>
    ''' Unlike CellValueChanged, this handler can also turn the button off, because it reads
    ''' HasChanges after the grid has posted the row.
    ''' </summary>
    Private Sub GridViewGestionarCiclosFichero_RowUpdated(sender As Object, e As RowObjectEventArgs) Handles GridViewGestionarCiclosFichero.RowUpdated
        ' Habilita el botón de guardar solo si hay filas pendientes de sincronizar con la BD
        Me.BarButtonItemGrabarInformacion.Enabled = Me.DS_T_FICHERO.HasChanges
    End Sub


    ''' <summary>
    ''' Decides, from the focused row's dates compared with today, whether the focused cell may open
    ''' an editor. There are three cases: an ended cycle blocks every column, a cycle in progress
    ''' allows only valido_hasta, and a future cycle allows everything. For example, with start 1
    ''' Mar, end 31 Mar and today 15 Mar, editing nombre is cancelled while valido_hasta opens.
    ''' </summary>
    Private Sub GridViewGestionarCiclosFichero_ShowingEditor(sender As Object, e As CancelEventArgs) Handles GridViewGestionarCiclosFichero.ShowingEditor
        Try
            Dim nRowIndex As Integer = Me.GridViewGestionarCiclosFichero.FocusedRowHandle
            ' The new item row focused by BarButtonItemCrearNuevoCiclo has a negative handle, so
            ' it skips these checks and all its columns stay editable until it is posted.
            If nRowIndex < 0 Then Exit Sub

            Dim dStartDate As Date = Convert.ToDateTime(Me.GridViewGestionarCiclosFichero.GetRowCellValue(nRowIndex, Me.GridViewGestionarCiclosFichero.Columns("valido_desde")))
            Dim dEndDate As Date = Convert.ToDateTime(Me.GridViewGestionarCiclosFichero.GetRowCellValue(nRowIndex, Me.GridViewGestionarCiclosFichero.Columns("valido_hasta")))
            ' Date.Today has no time part, so a cycle ending today still counts as in progress and
            ' only becomes closed the next day.
            Dim dtHoy As Date = Date.Today
            ' Convertir a minúsculas para validación insensible a mayúsculas/minúsculas
            Dim sFieldName As String = Me.GridViewGestionarCiclosFichero.FocusedColumn.FieldName.ToLower()

            ' Ciclos ya concluidos (solo lectura, no se pueden editar)
            If dtHoy > dEndDate Then
                despliegaAlertaP360yMessageBox(Me, "Ciclo cerrado", "Este ciclo finalizó el " & dEndDate.ToString("dd/MMM/yyyy") & ". Los ciclos cerrados no pueden modificarse.", String.Empty, "Alerta")
                e.Cancel = True
                Exit Sub
            End If

            ' Ciclo vigente: solo se permite modificar la fecha de cierre (para ampliarlo)
            If dtHoy >= dStartDate AndAlso dtHoy <= dEndDate Then
                ' The field name was lowered above, so it is compared here against the lowercase
                ' name.
                If sFieldName <> "valido_hasta" Then
                    despliegaAlertaP360yMessageBox(Me, "Ciclo en curso", "Este ciclo está activo. Solo es posible ampliar la fecha de cierre del ciclo.", String.Empty, "Alerta")
                    e.Cancel = True
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Creates the row only in the dataset; nothing reaches the database until Grabar or a later
    ''' delete calls Update. Focusing nombre and opening its editor lets typing start at once.
    ''' </summary>
    Private Sub BarButtonItemCrearNuevoCiclo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemCrearNuevoCiclo.ItemClick
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                ' Agrega una nueva fila al dataset
                Me.GridViewGestionarCiclosFichero.AddNewRow()
                ' Posiciona el foco en la fila recién creada
                Me.GridViewGestionarCiclosFichero.FocusedRowHandle = GridControl.NewItemRowHandle
                ' Activa la edición de la columna 'nombre'
                Me.GridViewGestionarCiclosFichero.FocusedColumn = Me.GridViewGestionarCiclosFichero.Columns("nombre")
                ' This succeeds because ShowingEditor exits early for the negative new-row handle.
                Me.GridViewGestionarCiclosFichero.ShowEditor()
                registraLogConeccionyAccion(vg_usuario, "Inició creación de nuevo ciclo fichero: " & System.Reflection.MethodBase.GetCurrentMethod.Name)
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Only cycles that start after today get past the two blocks below. Those continue in this
    ''' order: confirm (with a stronger warning when assignments exist), write pending edits, remove
    ''' the assignments, delete the row, write again, and reload.
    ''' </summary>
    Private Sub BarButtonItemEliminarCiclo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemEliminarCiclo.ItemClick
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                Dim nRowIndex As Integer = Me.GridViewGestionarCiclosFichero.FocusedRowHandle
                ' A negative handle means the new item row, which has no stored dates or
                ' cod_fichero to check.
                If Me.GridViewGestionarCiclosFichero.SelectedRowsCount = 0 OrElse nRowIndex < 0 Then
                    despliegaAlertaP360yMessageBox(Me, "Sin selección", "Debe seleccionar un ciclo para eliminar.", String.Empty, "Alerta")
                    Exit Sub
                End If
                ' The dates, code and name are all read from the focused row, and those values
                ' feed every check and message below.
                Dim dStartDate As Date = Convert.ToDateTime(Me.GridViewGestionarCiclosFichero.GetRowCellValue(nRowIndex, Me.GridViewGestionarCiclosFichero.Columns("valido_desde")))
                Dim dEndDate As Date = Convert.ToDateTime(Me.GridViewGestionarCiclosFichero.GetRowCellValue(nRowIndex, Me.GridViewGestionarCiclosFichero.Columns("valido_hasta")))
                Dim nCodFich As Integer = Convert.ToInt32(Me.GridViewGestionarCiclosFichero.GetRowCellValue(nRowIndex, Me.GridViewGestionarCiclosFichero.Columns("cod_fichero")))
                Dim sNombreCiclo As String = Convert.ToString(Me.GridViewGestionarCiclosFichero.GetRowCellValue(nRowIndex, Me.GridViewGestionarCiclosFichero.Columns("nombre")))
                Dim dtHoy As Date = Date.Today

                ' Bloqueo 1: Ciclos ya concluidos no pueden eliminarse
                If dtHoy > dEndDate Then
                    despliegaAlertaP360yMessageBox(Me, "Operación no permitida", "El ciclo '" & sNombreCiclo & "' finalizó el " & dEndDate.ToString("dd/MMM/yyyy") & ". No es posible eliminar ciclos que ya han concluido.", String.Empty, "Alerta")
                    Exit Sub
                End If

                ' Bloqueo 2: Ciclos en curso no pueden eliminarse
                If dtHoy >= dStartDate AndAlso dtHoy <= dEndDate Then
                    despliegaAlertaP360yMessageBox(Me, "Operación no permitida", "El ciclo '" & sNombreCiclo & "' está activo en este momento. No es posible eliminar un ciclo mientras está en curso.", String.Empty, "Alerta")
                    Exit Sub
                End If

                ' Ciclo futuro (aún no inicia): evaluar si tiene cruces y advertir sobre pérdida de información
                Dim bTieneCruce As Boolean = dtHoy < dStartDate AndAlso DB_FicheroTieneCruce(nCodFich)
                Dim sMensajeConfirm As String
                If bTieneCruce Then
                    sMensajeConfirm = "⚠️ ATENCIÓN: El ciclo '" & sNombreCiclo & "' ya tiene médicos y/o farmacias asignadas." & vbNewLine & vbNewLine &
                                      "Si elimina este ciclo se perderán todas las asignaciones registradas de forma IRREVERSIBLE." & vbNewLine & vbNewLine &
                                      "¿Está completamente seguro de que desea eliminar este ciclo y toda su información de asignación?"
                Else
                    sMensajeConfirm = "¿Desea eliminar el ciclo '" & sNombreCiclo & "'?"
                End If

                ' When assignments exist, the Critical icon and a specific title set this
                ' confirmation apart from the ordinary one.
                Dim nRes As Int32 = MsgBox(sMensajeConfirm,
                                           If(bTieneCruce, MsgBoxStyle.Critical + MsgBoxStyle.YesNo, MsgBoxStyle.YesNo),
                                           If(bTieneCruce, "Confirmación requerida — Ciclo con asignaciones activas", My.Resources.mensaje_grabarInformacion))
                If nRes = MsgBoxResult.Yes Then
                    abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                    ' Pending edits on other rows are written first, without the vigente
                    ' recalculation done in Grabar. One the database rejects stops here, before the
                    ' assignments are removed for good.
                    Me.T_FICHEROTableAdapter.Update(Me.DS_T_FICHERO.T_FICHERO)
                    ' Eliminar cruces primero, luego la fila del ciclo
                    If bTieneCruce Then DB_EliminarCrucesxFichero(nCodFich)
                    ' DeleteSelectedRows marks the row Deleted in the dataset, and EndEdit commits
                    ' the binding source so that the following Update sends the deletion.
                    Me.GridViewGestionarCiclosFichero.DeleteSelectedRows()
                    Me.T_FICHEROBindingSource.EndEdit()
                    Me.T_FICHEROTableAdapter.Update(Me.DS_T_FICHERO.T_FICHERO)
                    ' After Update the dataset has no pending changes, and the reload shows the
                    ' table as the database now holds it, so the save button is turned off.
                    Me.T_FICHEROTableAdapter.Fill(Me.DS_T_FICHERO.T_FICHERO)
                    Me.BarButtonItemGrabarInformacion.Enabled = False
                    registraLogConeccionyAccion(vg_usuario, "Eliminó ciclo fichero [" & nCodFich & "] " & sNombreCiclo & ": " & System.Reflection.MethodBase.GetCurrentMethod.Name)
                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
                End If
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch sqlEx As SqlClient.SqlException
            ' The wait form is closed before the alert is shown, and the Finally block calls
            ' cerrarP360WaitForm again on every path.
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, CStr(sqlEx.Number), sqlEx.Message, sqlEx.Procedure)
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Answering Yes validates, checks the current row's dates, commits, recomputes vigente and
    ''' writes. Answering No calls RejectChanges, which discards every pending insert, edit and
    ''' deletion, not only the last one.
    ''' </summary>
    Private Sub BarButtonItemGrabarInformacion_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemGrabarInformacion.ItemClick

        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                Dim nRes As Int32 = MsgBox("¿Desea grabar los cambios efectuados?", MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)

                If nRes = MsgBoxResult.Yes Then
                    ' Validate makes the grid finish its active editor, so ValidatingEditor runs
                    ' on the last typed date before the checks below.
                    Me.Validate()
                    ' A new cycle without both dates cannot be committed (EndEdit would throw and the
                    ' handler below reject every pending change), so the save stops here and the
                    ' pending changes are kept.
                    Dim drvActual As DataRowView = TryCast(Me.T_FICHEROBindingSource.Current, DataRowView)
                    If drvActual IsNot Nothing AndAlso (IsDBNull(drvActual("valido_desde")) OrElse IsDBNull(drvActual("valido_hasta"))) Then
                        despliegaAlertaP360yMessageBox(Me, "Fechas incompletas", "Ingrese la fecha de inicio y de cierre de cada ciclo antes de grabar.", String.Empty, "Alerta")
                        Exit Sub
                    End If
                    abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                    ' EndEdit must come after the date check and before the loop, so that the
                    ' current row is committed into the table that the loop walks.
                    Me.T_FICHEROBindingSource.EndEdit()

                    ' Recalcular vigencia antes de guardar según las fechas del ciclo
                    Dim dtHoy As Date = Date.Today
                    ' Only rows that were edited, or whose vigente changes, get the current user
                    ' and timestamp and are written back by Update.
                    For Each drFich As DataRow In Me.DS_T_FICHERO.T_FICHERO.Rows
                        ' Reading a field of a Deleted row throws DeletedRowInaccessibleException,
                        ' so those rows are skipped and still go to Update as deletions.
                        If drFich.RowState <> DataRowState.Deleted Then
                            Dim dStart As Date = Convert.ToDateTime(drFich("valido_desde"))
                            Dim dEnd As Date = Convert.ToDateTime(drFich("valido_hasta"))
                            ' Both bounds are inclusive. For example, with start 1 Mar and end 31
                            ' Mar, today 31 Mar gives True and today 1 Apr gives False.
                            Dim bVigente As Boolean = (dtHoy >= dStart AndAlso dtHoy <= dEnd)
                            ' Equals compares against the boxed stored value, so a DBNull or a
                            ' differing vigente counts as a change. For example, an Unchanged
                            ' cycle that ended yesterday but is stored as vigente True becomes
                            ' Modified and is written. Unchanged rows whose value still matches
                            ' stay Unchanged and produce no UPDATE.
                            If drFich.RowState <> DataRowState.Unchanged OrElse Not bVigente.Equals(drFich("vigente")) Then
                                drFich("vigente") = bVigente
                                drFich("fechaTransaccion") = Date.Now
                                drFich("usuario") = vg_usuario
                            End If
                        End If
                    Next

                    ' Update sends every pending insert, update and delete, and Fill then reloads
                    ' the table so it matches the database.
                    Me.T_FICHEROTableAdapter.Update(Me.DS_T_FICHERO.T_FICHERO)
                    Me.T_FICHEROTableAdapter.Fill(Me.DS_T_FICHERO.T_FICHERO)
                    Me.BarButtonItemGrabarInformacion.Enabled = False
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodBase.GetCurrentMethod.Name)
                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
                ElseIf nRes = MsgBoxResult.No Then
                    Me.DS_T_FICHERO.RejectChanges()
                    Me.BarButtonItemGrabarInformacion.Enabled = False
                End If
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch sqlEx As SqlClient.SqlException
            ' Every pending change in the dataset is rejected, not just the row the database
            ' refused.
            cerrarP360WaitForm()
            DS_T_FICHERO.RejectChanges()
            Select Case sqlEx.Number
                ' SQL Server raises 547 for a constraint conflict. The message shown here treats
                ' it as the cycle still being referenced by assignments.
                Case 547
                    despliegaAlertaP360yMessageBox(Me, "Operación no permitida", "No es posible realizar esta operación porque el ciclo tiene médicos y/o farmacias asignadas. Debe retirar las asignaciones antes de continuar.", String.Empty, "Alerta")
                ' 50001 is in the user-defined error range raised by database code, and the
                ' message shown here treats it as overlapping cycle periods.
                Case 50001
                    despliegaAlertaP360yMessageBox(Me, "Conflicto de periodos", "Las fechas ingresadas se superponen con las de un ciclo ya existente. Verifique que el período de inicio y cierre no se superponga con otro ciclo registrado.", String.Empty, "Alerta")
                Case Else
                    gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, CStr(sqlEx.Number), sqlEx.Message, sqlEx.Procedure)
            End Select
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Repeats the Load steps on demand. It does not prompt about pending edits before refilling
    ''' the table.
    ''' </summary>
    Private Sub BarButtonItemRefrescar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemRefrescar.ItemClick
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.T_FICHEROTableAdapter.Fill(Me.DS_T_FICHERO.T_FICHERO)
                Me.GridViewGestionarCiclosFichero.Columns("vigente").OptionsColumn.AllowEdit = False
                Me.BarButtonItemGrabarInformacion.Enabled = False
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub


    ''' <summary>
    ''' Runs when a cell editor's value is committed, and checks only valido_desde and valido_hasta
    ''' against the row's other date. If the other date is empty, as on a fresh row, the check is
    ''' skipped; the null-date check in Grabar covers that case. Setting e.Valid to False keeps the
    ''' editor open and shows ErrorText.
    ''' </summary>
    Private Sub GridViewGestionarCiclosFichero_ValidatingEditor(sender As Object, e As BaseContainerValidateEditorEventArgs) Handles GridViewGestionarCiclosFichero.ValidatingEditor
        Try
            Dim nRowIndex As Integer = Me.GridViewGestionarCiclosFichero.FocusedRowHandle
            Dim sFieldName As String = Me.GridViewGestionarCiclosFichero.FocusedColumn.FieldName.ToLower()
            If sFieldName <> "valido_desde" AndAlso sFieldName <> "valido_hasta" Then Exit Sub
            ' Values that are empty or not dates pass through unchecked here.
            If e.Value Is Nothing OrElse Not IsDate(e.Value) Then Exit Sub

            Dim dNewDate As Date = Convert.ToDateTime(e.Value)
            Dim dStartDate As Date
            Dim dEndDate As Date

            If sFieldName = "valido_desde" Then
                dStartDate = dNewDate
                Dim objHasta As Object = Me.GridViewGestionarCiclosFichero.GetRowCellValue(nRowIndex, Me.GridViewGestionarCiclosFichero.Columns("valido_hasta"))
                If objHasta Is Nothing OrElse Not IsDate(objHasta) Then Exit Sub
                dEndDate = Convert.ToDateTime(objHasta)
            Else
                dEndDate = dNewDate
                Dim objDesde As Object = Me.GridViewGestionarCiclosFichero.GetRowCellValue(nRowIndex, Me.GridViewGestionarCiclosFichero.Columns("valido_desde"))
                If objDesde Is Nothing OrElse Not IsDate(objDesde) Then Exit Sub
                dStartDate = Convert.ToDateTime(objDesde)
                Dim objHastaActual As Object = Me.GridViewGestionarCiclosFichero.GetRowCellValue(nRowIndex, Me.GridViewGestionarCiclosFichero.Columns("valido_hasta"))
                ' A negative handle is the new item row, which cannot be in progress, so the
                ' shortening rule applies only to rows already in the grid. The in-progress test
                ' uses the current stored end date rather than the new value.
                If nRowIndex >= 0 AndAlso IsDate(objHastaActual) Then
                    Dim dHastaActual As Date = Convert.ToDateTime(objHastaActual)
                    ' For example, with start 10 Mar, stored end 31 Mar and today 15 Mar, a new
                    ' end of 20 Mar is rejected and a new end of 5 Apr continues to the order
                    ' check.
                    If Date.Today >= dStartDate AndAlso Date.Today <= dHastaActual AndAlso dEndDate < dHastaActual Then
                        e.Valid = False
                        e.ErrorText = "Solo es posible ampliar la fecha de cierre de un ciclo en curso."
                        despliegaAlertaP360yMessageBox(Me, "Ciclo en curso", "Este ciclo está activo. Solo es posible ampliar la fecha de cierre del ciclo.", String.Empty, "Alerta")
                        Exit Sub
                    End If
                End If
            End If

            ' Equal dates are rejected too. For example, start 10 Mar with end 10 Mar fails, and
            ' start 10 Mar with end 11 Mar passes.
            If dStartDate >= dEndDate Then
                e.Valid = False
                e.ErrorText = "La fecha de inicio del ciclo debe ser anterior a la fecha de cierre del ciclo."
                despliegaAlertaP360yMessageBox(Me, "Fechas inválidas", "La fecha de inicio del ciclo debe ser anterior a la fecha de cierre. Verifique el período ingresado.", String.Empty, "Alerta")
            End If
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub

End Class
