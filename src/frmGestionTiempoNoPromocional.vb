Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports Seguridad
Imports System.IO

''' <summary>
''' Actions are gated through oRetrieveSecurity. The three button names decide which buttons are
''' enabled. 'OperadorGeneralSistemaFunc' decides whether rows get creation defaults and whether the
''' state-change menu item is enabled.
''' </summary>
Public Class frmGestionTiempoNoPromocional

    ''' <summary>
    ''' Used once, in cargainicialformulario, where FindAllControls receives this form before any
    ''' data is loaded.
    ''' </summary>
    Dim oRedimensionarP360 As New Module_ClasesP360.RedimensionarP360

    ''' <summary>
    ''' Holds a row handle of GridViewHistorialTiempoNoPromocional, not of the editable grid. It is
    ''' set on each right-click over a row and read by CambiarEstado_Click. The value -1 means no
    ''' row has been right-clicked yet, and a later click that lands outside a row keeps the
    ''' previous value.
    ''' </summary>
    Private selectedRowIndex As Integer = -1 ' Fila seleccionada para acciones
    ''' <summary>
    ''' Shared between Load, which puts a single item in it, and
    ''' PrepararMenuesContextualeParaGridView, which clears and rebuilds it on every right-click so
    ''' that the header text and the enabled state match the clicked row.
    ''' </summary>
    Private menuContextualVisualizacionOpciones As New ContextMenuStrip()

    ' Constantes - Nombres de columnas de la tabla
    Private Const nombre_campo_id_vacacion_ausencia As String = "id_vacacion_ausencia"
    ''' <summary>
    ''' These field names are used with GetRowCellValue and SetRowCellValue on both grids, so each
    ''' column must exist under exactly this name. nuevo_estado_destino is one of the two states
    ''' that CellValueChanged demands a comment for, the target shown in the menu text and one side
    ''' of the toggle in CambiarEstado_Click.
    ''' </summary>
    Private Const nombre_campo_estado_vacacion_ausencia As String = "estado_vacacion_ausencia"

    ' Constantes - Valores de negocio
    Private Const nuevo_estado_destino As String = "denegada"

    ''' <summary>
    ''' Sizes the form, then loads data and shows the success alert through cargainicialformulario,
    ''' then builds a first context menu. An exception in any of these steps is shown as an error
    ''' alert and the form still opens.
    ''' </summary>
    Private Sub frmGestionTiempoNoPromocional_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' ABRE EL FORMULARIO AL 90% DEL ANCHO Y 85% DEL ALTO
            ' PUEDES MODIFICAR LOS VALORES: 0.9 (90%) Y 0.85 (85%)
            AjustarTamanoFormulario(Me, 0.9, 0.85)
            cargainicialformulario()

            ' Prepara menú contextual
            Dim miMenu As New ToolStripMenuItem(
                String.Format("Cambiar estado a '{0}'...", nuevo_estado_destino),
                Nothing, New EventHandler(AddressOf CambiarEstado_Click))
            miMenu.Name = "mnuCambiarEstadoUnico"


            ' Clearing first prevents a second copy of the item if the menu already holds entries.
            ' This menu is replaced anyway on the first right-click in the history grid.
            menuContextualVisualizacionOpciones.Items.Clear()
            menuContextualVisualizacionOpciones.Items.Add(miMenu)

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally

        End Try


    End Sub
    ''' <summary>
    ''' Ajusta el tamaño de un formulario a un porcentaje específico del área de trabajo del monitor
    ''' </summary>
    Private Sub AjustarTamanoFormulario(formulario As Form, Optional anchoPorciento As Double = 0.9, Optional altoPorciento As Double = 0.85)

        ' Size comes from the primary screen's working area, so on several monitors the form is
        ' sized and centred for the primary one. CInt rounds, so 0.9 of a 1366-pixel width gives
        ' 1229. StartPosition must be Manual before Left and Top are set, or WinForms recomputes
        ' the location when the form is shown.
        Try
            ' OBTENER EL ÁREA DE TRABAJO DEL MONITOR
            Dim areaTrabajo As Rectangle = Screen.PrimaryScreen.WorkingArea

            ' CALCULAR ANCHO Y ALTO BASADOS EN PORCENTAJE
            formulario.Width = CInt(areaTrabajo.Width * anchoPorciento)
            formulario.Height = CInt(areaTrabajo.Height * altoPorciento)

            ' CENTRAR EL FORMULARIO EN PANTALLA
            formulario.StartPosition = FormStartPosition.Manual
            ' This centres the form within the working area using integer division. For a
            ' 1920×1040 area at 0.9×0.85, the form is 1728×884, placed 96 from the area's left
            ' edge and 78 from its top edge.
            formulario.Left = areaTrabajo.Left + (areaTrabajo.Width - formulario.Width) \ 2
            formulario.Top = areaTrabajo.Top + (areaTrabajo.Height - formulario.Height) \ 2

        Catch ex As Exception
            ' NO PASA NADA, EL FORMULARIO SE ABRE CON SU TAMAÑO ORIGINAL
        End Try

    End Sub

    ''' <summary>
    ''' Saves the editable grid's DataTable in four stages: a consistency check that blocks on
    ''' inverted dates, a day-of-month gate, a Yes/No confirmation, and the TableAdapter update
    ''' followed by a reload. A SqlException rolls back the unsaved DataTable changes. Other
    ''' exceptions only raise an alert and leave the pending edits in place for another attempt.
    ''' </summary>
    Private Sub grabarInformacion()
        Try

            ' Validar que no haya fechas invertidas en el grid antes de guardar
            Dim hasInvertedDates = False
            Dim invertedRows As New List(Of Integer)

            ' Each index from 0 to RowCount-1 is used directly as the row handle for IsGroupRow
            ' and GetRowCellValue.
            For i As Integer = 0 To GridViewGestionTiempoNoPromocional.RowCount - 1
                If Not GridViewGestionTiempoNoPromocional.IsGroupRow(i) Then
                    Dim fechaInicio = GridViewGestionTiempoNoPromocional.GetRowCellValue(i, "fecha_inicio_vacacion_ausencia")
                    Dim fechaFin = GridViewGestionTiempoNoPromocional.GetRowCellValue(i, "fecha_fin_vacacion_ausencia")

                    ' A null database value arrives as DBNull, which passes this test.
                    ' Convert.ToDateTime then throws, the empty Catch swallows it, and the row is
                    ' not counted as inverted.
                    If fechaInicio IsNot Nothing AndAlso fechaFin IsNot Nothing Then
                        Try
                            Dim fInicio = Convert.ToDateTime(fechaInicio)
                            Dim fFin = Convert.ToDateTime(fechaFin)

                            ' Compares full date-time values. An equal start and end pass, and a
                            ' same-day row starting at 09:00 and ending at 08:00 is flagged.
                            If fFin < fInicio Then
                                hasInvertedDates = True
                                invertedRows.Add(i + 1) ' +1 para mostrar número de fila visible
                            End If
                        Catch
                            ' Ignorar errores de conversión
                        End Try
                    End If
                End If
            Next

            If hasInvertedDates Then
                ' Numbers are listed in loop order, so inverted rows at handles 0 and 3 appear as
                ' '1, 4'.
                Dim rowsText = String.Join(", ", invertedRows)
                Dim errorMsg = "Se encontraron registros con fechas invertidas en las filas: " & rowsText &
                               vbCrLf & vbCrLf &
                               "La fecha de 'Inicio de vacación o ausencia' no puede ser menor a fecha 'Fin de vacación o ausencia' ." & vbCrLf &
                               "Por favor, corrija estos errores antes de guardar."
                despliegaAlertaP360yMessageBox(Me, "Error de Validación de consistencia", errorMsg, String.Empty, "Error")
                ' Leaving here happens before the wait form opens and before the confirmation.
                ' Nothing is written, and the pending edits stay in the grid for correction.
                Exit Sub
            End If


            ' vg_day and vg_dia_maximo_cambio are shared globals. Changes are accepted only while
            ' vg_day is at or below the limit: with a limit of 10, day 10 still saves, while day
            ' 11 goes to the Else alert without touching the data.
            If vg_day <= vg_dia_maximo_cambio Then


                ' GUARDA CAMBIOS EFECTUADOS
                Dim response As Microsoft.VisualBasic.MsgBoxResult
                ' The question is asked before Validate and EndEdit, so the edit still open in the
                ' focused cell is committed whichever answer is given.
                response = MsgBox("¿Desea Grabar los cambios efectuados? ",
                                  MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                ' Validate commits the active editor's value, and EndEdit pushes the binding
                ' source's current row into the DataTable. Without them, the last typed cell would
                ' not yet count as Modified or Added when the loop below checks RowState.
                Me.Validate()
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                TDIASVACACIONESAUSENCIASBindingSource.EndEdit()

                ' Any other answer skips both branches but still reloads the data.
                If response = MsgBoxResult.Yes Then


                    ' At save time every added or modified row gets a new approval stamp,
                    ' replacing whatever InitNewRow or the create button set. Deleted rows are
                    ' skipped because their RowState is neither of the two tested.
                    For Each row As DataRow In Me.DS_T_DIAS_VACACIONES_AUSENCIAS.T_DIAS_VACACIONES_AUSENCIAS.Rows
                        If row.RowState = DataRowState.Modified Or row.RowState = DataRowState.Added Then
                            row("fechaAprobacion") = DateTime.Now
                            row("usuarioAprobacion") = vg_usuario
                        End If
                    Next

                    ' With the default ADO.NET behaviour, rows sent before a failing row have
                    ' already been accepted by Update and stay saved. The RejectChanges in the
                    ' SQL catch block only reverts the rows not yet written.
                    Me.T_DIAS_VACACIONES_AUSENCIASTableAdapter.Update(Me.DS_T_DIAS_VACACIONES_AUSENCIAS.T_DIAS_VACACIONES_AUSENCIAS)

                    'Registra en el log de acciones el ingreso.
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " &
                                                System.Reflection.MethodBase.GetCurrentMethod().Name)

                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente,
                                        My.Resources.mensaje_informacionGrabadaexitosamenteDetalle,
                                        String.Empty, My.Resources.DataGrabada_icon32)

                ElseIf response = MsgBoxResult.No Then

                    ' RejectChanges on the whole dataset reverts every pending add, edit and
                    ' delete before the reload, including rows removed with the Delete key.
                    Me.DS_T_DIAS_VACACIONES_AUSENCIAS.RejectChanges()

                End If

                ' Runs after either answer, so the grid is refilled from the database and any rows
                ' left unsaved are replaced by the stored data.
                PreparaInformacion()
                cerrarP360WaitForm()

            Else
                ' This branch changes no data; the message reports the limit taken from
                ' vg_dia_maximo_cambio.
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "El periodo definido para hacer estos cambios ha sido superado (máximo día " & Convert.ToString(vg_dia_maximo_cambio) & " c/mes), contacte al Administrador.", String.Empty, "Alerta")

            End If
        Catch exsql As SqlClient.SqlException

            ' SQL Server error 547 is a constraint conflict. The collaborator-specific message is
            ' shown only when the lower-cased message text contains this constraint name; any
            ' other SQL error goes to the standard handler.
            If exsql.Number = 547 AndAlso exsql.Message.ToLower().Contains("fk_t_cabeceravisita_vis0001_cod_colab") Then

                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, "El colaborador ingresado no existe, revisa con detenimiento la informacion que estas registrando!", String.Empty, "Alerta")
            Else
                ' Otro tipo de error SQL invoca gestor de errores standard
                gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me,
                                                        CStr(exsql.Number),
                                                       exsql.Message,
                                                        exsql.Procedure)
            End If

            ' Rejects every pending change after any SqlException, so rows typed or pasted since
            ' the last load are discarded rather than kept for a retry. The grid is not reloaded
            ' here.
            Me.DS_T_DIAS_VACACIONES_AUSENCIAS.RejectChanges()

        Catch ex As Exception

            ' ConstraintException comes from the DataTable's own constraints, such as a duplicate
            ' unique value. In this branch the pending changes are kept.
            If TypeOf ex Is System.Data.ConstraintException Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "El registro ingresado ya existe en la base de datos.", String.Empty, "Alerta")
            Else
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End If

        Finally
            cerrarP360WaitForm()
        End Try

    End Sub



    ''' <summary>
    ''' Public entry used by Load. It logs the visit, loads data through PreparaInformacion and then
    ''' shows a success alert. The alert appears even when PreparaInformacion caught an error of its
    ''' own, because that method does not rethrow.
    ''' </summary>
    Public Sub cargainicialformulario()

        Try

            ' Invoca Redimension de pantalla
            oRedimensionarP360.FindAllControls(Me)

            registraLogConeccionyAccion(vg_usuario, "Ingresó a interface de: Gestion de tiempo no promocional")

            PreparaInformacion()

            Module_AlertasMensajesSistema.despliegaAlertaP360(Me, My.Resources.recurso_titulo_ConsultaExitosa, My.Resources.mensaje_informacionConsultadaExitosamenteDetalle,
                              String.Empty, My.Resources.DataGrabada_icon32)



        Catch ex As Exception

            Module_rutinasGlobalesPharma360.despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, Module_rutinasGlobalesPharma360.LeeExcepcion(ex), String.Empty, "Error")

        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Sets the buttons from permissions and refills the datasets. It catches its own errors, so
    ''' callers carry on as if the load had succeeded.
    ''' </summary>
    Private Sub PreparaInformacion()
        Try

            ' Button states are recomputed on every call. The create button is not set here; its
            ' click handler checks 'OperadorGeneralSistemaFunc' itself.
            SimpleButtonRefrescarInformacionTNP.Enabled = oRetrieveSecurity.CheckSecurityPermission2("SimpleButtonRefrescarInformacionTNP")
            SimpleButtonGrabarInformacionTNP.Enabled = oRetrieveSecurity.CheckSecurityPermission2("SimpleButtonGrabarInformacionTNP")
            SimpleButtonDescargarPlantillaTNP.Enabled = oRetrieveSecurity.CheckSecurityPermission2("SimpleButtonDescargarPlantillaTNP")

            ' The collaborator view is filled on every call without a filter, before the two
            ' vacation tables.
            Me.V_INTERFASE_COLABORADORTableAdapter.Fill(Me.DS_V_INTERFASE_COLABORADOR.V_INTERFASE_COLABORADOR)

            If Not String.IsNullOrEmpty(vg_cod_colab_asociado) Then

                Me.T_DIAS_VACACIONES_AUSENCIASTableAdapter.FillByCodSup(Me.DS_T_DIAS_VACACIONES_AUSENCIAS.T_DIAS_VACACIONES_AUSENCIAS, vg_cod_colab_asociado)
                Me.V_DIAS_VACACIONES_AUSENCIAS_TNPTableAdapter.FillByCodSup(Me.DS_V_DIAS_VACACIONES_AUSENCIAS_TNP.V_DIAS_VACACIONES_AUSENCIAS_TNP, vg_cod_colab_asociado)

            Else

                ' With no associated code, the unfiltered FillBy loads run only for users holding
                ' the refresh permission. Otherwise both tables keep whatever rows they already
                ' held, which on first load is none.
                If oRetrieveSecurity.CheckSecurityPermission2("SimpleButtonRefrescarInformacionTNP") Then

                    Me.T_DIAS_VACACIONES_AUSENCIASTableAdapter.FillBy(Me.DS_T_DIAS_VACACIONES_AUSENCIAS.T_DIAS_VACACIONES_AUSENCIAS)
                    Me.V_DIAS_VACACIONES_AUSENCIAS_TNPTableAdapter.FillBy(Me.DS_V_DIAS_VACACIONES_AUSENCIAS_TNP.V_DIAS_VACACIONES_AUSENCIAS_TNP)

                End If

            End If


        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try


    End Sub

    ''' <summary>
    ''' The button's Enabled state comes from the 'SimpleButtonGrabarInformacionTNP' permission, set
    ''' in PreparaInformacion.
    ''' </summary>
    Private Sub SimpleButtonGrabarInformacionTNP_Click(sender As Object, e As EventArgs) Handles SimpleButtonGrabarInformacionTNP.Click

        grabarInformacion()


    End Sub

    ''' <summary>
    ''' Reloads without asking, so when a fill runs, unsaved grid edits are replaced by the database
    ''' rows. The success alert is shown regardless.
    ''' </summary>
    Private Sub SimpleButtonRefrescarInformacionTNP_Click(sender As Object, e As EventArgs) Handles SimpleButtonRefrescarInformacionTNP.Click
        PreparaInformacion()
        Module_AlertasMensajesSistema.despliegaAlertaP360(Me, My.Resources.recurso_titulo_ConsultaExitosa, My.Resources.mensaje_informacionConsultadaExitosamenteDetalle,
                                                         String.Empty, My.Resources.DataGrabada_icon32)


    End Sub

    Private Sub GridViewGestionTiempoNoPromocional_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles GridViewGestionTiempoNoPromocional.CellValueChanged
        Dim view As GridView = CType(sender, GridView)

        ' --------------------------------------------------------------
        ' Al cambiar el ESTADO a "aprobada" o "denegada":
        '    - si el comentario de aprobación/denegación está vacío, se borra el estado y se alerta.
        ' --------------------------------------------------------------

        If e.Column.FieldName = nombre_campo_estado_vacacion_ausencia Then
            ' The value is trimmed and lower-cased, so ' Aprobada ' counts as 'aprobada'.
            Dim nuevoEstado As String = If(e.Value IsNot Nothing, e.Value.ToString().Trim().ToLower(), "")
            If nuevoEstado = "aprobada" OrElse nuevoEstado = nuevo_estado_destino Then
                Dim comentario As String = view.GetRowCellValue(e.RowHandle, view.Columns("comentario_estado_vacacion_ausencia"))?.ToString().Trim()
                ' Clearing the state raises CellValueChanged again with a null value, which maps
                ' to an empty nuevoEstado, so the second pass does nothing and there is no loop.
                ' Because the check runs only when the state column changes, the comment has to be
                ' filled in before the state.
                If String.IsNullOrWhiteSpace(comentario) Then
                    ' Revertimos: borramos el valor insertado (no permitir guardar sin comentario)
                    view.SetRowCellValue(e.RowHandle, view.Columns(nombre_campo_estado_vacacion_ausencia), Nothing)
                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso,
                        "Para justificar una decisión 'Aprobada' o 'Denegada', debe ingresar un comentario en el campo correspondiente.",
                        String.Empty, "Validación requerida")
                End If
            End If
        End If
    End Sub

    ' ----------------------------------------------------------------------
    ' PEGADO DESDE EXCEL Y BORRADO DE REGISTROS EN DATA GRID
    ' ----------------------------------------------------------------------

    Private Sub GridControlGestionTiempoNoPromocional_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles GridControlGestionTiempoNoPromocional.ProcessGridKey
        ' Acts on Ctrl+V and Delete only while no cell editor is open, so typing inside a cell
        ' keeps the normal keys. Ctrl+V ends in PasteDataFromClipboard with columnMap unless the
        ' rewrite leaves no rows. Delete removes the selected grid rows after a confirmation.
        ' Other keys fall through with Handled left False.
        Try

            ' ----------------------------------------------------------------------
            ' DETECTA COMBINACION CONTROL+V PARA PEGAR INFORMACION DESDE EXCEL
            ' ----------------------------------------------------------------------

            If GridViewGestionTiempoNoPromocional.ActiveEditor Is Nothing AndAlso e.Control AndAlso e.KeyCode = Keys.V Then


                ' Define mapa de columnas esperado (índice → nombre del campo en DataTable)
                ' ESTE MAPA TIENE LA MISMA ESTRUCTURA EN EXCEL PLANTILLA
                Dim columnMap As New Dictionary(Of Integer, String) From {
                    {0, "COD_COLAB"},
                    {1, "FECHA_INICIO_VACACION_AUSENCIA"},
                    {2, "FECHA_FIN_VACACION_AUSENCIA"},
                    {3, "TIPO_VACACION_AUSENCIA"},
                    {4, "MOTIVO_VACACION_AUSENCIA"},
                    {5, "ESTADO_VACACION_AUSENCIA"}
                }

                ' Lee texto desde portapapeles
                If Clipboard.ContainsText() Then

                    ' Lines are split on CRLF or LF with empty entries dropped, so a trailing
                    ' newline from a spreadsheet copy adds no row. Each line is then split on tabs
                    ' into cells, in the order given by columnMap.
                    Dim clipboardText = Clipboard.GetText()
                    Dim rows = clipboardText.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                    Dim esTodosAplico As Boolean = False
                    Dim esFechaFinAplico As Boolean = False
                    Dim esPegadoIlegal As Boolean = False

                    ' Valida uso del colaborador "TODOS" y rangos de fechas a expandir
                    For Each line In rows

                        If String.IsNullOrWhiteSpace(line) Then
                            Continue For
                        End If

                        Dim columns = line.Split(ControlChars.Tab)

                        ' Finds the key of the matching map entry, which is 0 for COD_COLAB. The
                        ' lookups repeat on every line but always yield the same indices 0, 1 and
                        ' 2.
                        Dim codidx = columnMap.FirstOrDefault(Function(x) x.Value.ToUpper() = "COD_COLAB").Key

                        ' Si se utiliza la opcion TODOS se expande a todos los colaboradores
                        If codidx < columns.Length AndAlso columns(codidx).Trim().ToUpper = "TODOS" Then
                            esTodosAplico = True
                            esPegadoIlegal = True
                        End If

                        Dim inicioIdx = columnMap.First(Function(x) x.Value.ToUpper() = "FECHA_INICIO_VACACION_AUSENCIA").Key
                        Dim finIdx = columnMap.First(Function(x) x.Value.ToUpper() = "FECHA_FIN_VACACION_AUSENCIA").Key

                        ' Valida si el rango abarca varios días o un día completo sin horas
                        If inicioIdx < columns.Length AndAlso finIdx < columns.Length Then
                            Dim fInicio As DateTime
                            Dim fFin As DateTime

                            If DateTime.TryParse(columns(inicioIdx).Trim(), fInicio) AndAlso
                               DateTime.TryParse(columns(finIdx).Trim(), fFin) Then

                                ' The rewrite is triggered by a range over more than one calendar
                                ' day, or by a single day with both times at midnight. A single
                                ' day with times, such as 09:00 to 13:00, does not trigger it. An
                                ' inverted range never does, since its end date is not after its
                                ' start date.
                                If fFin.Date > fInicio.Date Then
                                    esFechaFinAplico = True
                                    esPegadoIlegal = True

                                ElseIf fFin.Date = fInicio.Date AndAlso
                                       fInicio.TimeOfDay.TotalSeconds = 0 AndAlso
                                       fFin.TimeOfDay.TotalSeconds = 0 Then
                                    esPegadoIlegal = True
                                End If
                            End If
                        End If

                        ' The first line that needs rewriting ends the scan. The rewrite loop then
                        ' processes every line, including lines that would not have triggered it.
                        If esPegadoIlegal Then
                            Exit For ' Uno es suficiente para detener todo
                        End If

                    Next


                    ' Verifica si se deben expandir los datos
                    If esPegadoIlegal Then

                        Dim nuevasFilas As New List(Of String)

                        ' Se obtiene la informacion de todos los colaboradores para expandir (solo si se usó 'TODOS')
                        Dim listaColaboradores As List(Of String) = Nothing

                        ' Lista para almacenar info detallada de colaboradores problemáticos
                        Dim colaboradoresProblematicos As New List(Of String)

                        If esTodosAplico Then

                            listaColaboradores = DB_ObtenerColaboradoresPorSupervisor(vg_cod_colab_asociado)

                        End If

                        ' Crear las nuevas filas (expandir "TODOS" y/o expandir días)
                        For Each line In rows

                            If String.IsNullOrWhiteSpace(line) Then
                                Continue For
                            End If

                            Dim columns = line.Split(ControlChars.Tab)

                            Dim codidx = columnMap.FirstOrDefault(Function(x) x.Value.ToUpper() = "COD_COLAB").Key
                            Dim inicioIdx = columnMap.First(Function(x) x.Value.ToUpper() = "FECHA_INICIO_VACACION_AUSENCIA").Key
                            Dim finIdx = columnMap.First(Function(x) x.Value.ToUpper() = "FECHA_FIN_VACACION_AUSENCIA").Key

                            ' An empty first cell keeps an empty code. Such rows are still
                            ' expanded and then appear red through RowStyle.
                            Dim codigoColaborador As String = If(codidx < columns.Length, columns(codidx).Trim(), "")

                            ' Procesar fechas
                            Dim fInicio As DateTime
                            Dim fFin As DateTime

                            ' In this rewrite path, a line whose start or end cannot be parsed is
                            ' dropped entirely. In the informative path below, the same line is
                            ' passed on unchanged through the clipboard.
                            If inicioIdx >= columns.Length OrElse Not DateTime.TryParse(columns(inicioIdx).Trim(), fInicio) Then
                                ' Si no se parsea la fecha de inicio se omite la fila
                                Continue For
                            End If

                            If finIdx >= columns.Length OrElse Not DateTime.TryParse(columns(finIdx).Trim(), fFin) Then
                                ' Si no se parsea la fecha de fin también se omite
                                Continue For
                            End If

                            ' Detectar si las fechas vienen invertidas (fInicio > fFin)
                            Dim filaInvertida As Boolean = False
                            ' Inverted rows are kept, not rejected. They are listed in the alert
                            ' once per source line, not once per collaborator, and are still
                            ' pasted, so grabarInformacion later blocks the save.
                            If fFin < fInicio Then
                                filaInvertida = True
                                ' guardar información para mostrar al final entre los problemáticos
                                colaboradoresProblematicos.Add(String.Format("Colaborador: {0}, Fecha Inicio: {1:dd/MM/yyyy HH:mm}, Fecha Fin: {2:dd/MM/yyyy HH:mm}",
                                                                             codigoColaborador, fInicio, fFin))
                            End If


                            ' Construir lista de colaboradores objetivo: si fue "TODOS" se usa listaColaboradores; sino solo la fila actual
                            Dim targets As New List(Of String)
                            If codigoColaborador.ToUpper() = "TODOS" Then
                                If listaColaboradores Is Nothing Then
                                    listaColaboradores = DB_ObtenerColaboradoresPorSupervisor(vg_cod_colab_asociado)
                                End If
                                targets = listaColaboradores
                            Else
                                targets.Add(codigoColaborador)
                            End If

                            ' Each target gets its own Clone of the cells, so the type, reason and
                            ' state cells of the source line repeat while only the code and the
                            ' dates are replaced.
                            For Each colabCode In targets

                                ' Determinamos si la fila original contiene horas (distintas de medianoche y de 23:59:59 en el fin)
                                Dim tieneHora As Boolean = False
                                ' AndAlso binds tighter than OrElse, so this reads: the start has
                                ' a time, or the end has a time that is neither midnight nor
                                ' 23:59:59. A start at 00:00:00 with an end at 23:59:59 counts as
                                ' untimed; a start at 00:00:00 with an end at 18:00 counts as
                                ' timed.
                                If fInicio.TimeOfDay.TotalSeconds > 0 OrElse fFin.TimeOfDay.TotalSeconds > 0 AndAlso fFin.TimeOfDay.TotalSeconds <> 86399 Then ' 86399 = 23:59:59
                                    tieneHora = True
                                End If

                                ' An inverted range is written as a single row. Without times it
                                ' becomes the start day at 00:00:00 to the end day at 23:59:59,
                                ' which stays inverted because the end day precedes the start day.
                                If filaInvertida Then
                                    ' Fila inválida: se añade tal cual (o normalizada si no trae horas)
                                    Dim filaExacta = DirectCast(columns.Clone(), String())
                                    filaExacta(codidx) = colabCode

                                    If tieneHora Then
                                        filaExacta(inicioIdx) = fInicio.ToString("dd/MM/yyyy HH:mm:ss")
                                        filaExacta(finIdx) = fFin.ToString("dd/MM/yyyy HH:mm:ss")
                                    Else
                                        filaExacta(inicioIdx) = New DateTime(fInicio.Year, fInicio.Month, fInicio.Day, 0, 0, 0).ToString("dd/MM/yyyy HH:mm:ss")
                                        filaExacta(finIdx) = New DateTime(fFin.Year, fFin.Month, fFin.Day, 23, 59, 59).ToString("dd/MM/yyyy HH:mm:ss")
                                    End If

                                    nuevasFilas.Add(String.Join(ControlChars.Tab, filaExacta))

                                ElseIf fInicio.Date = fFin.Date Then
                                    ' Misma fecha: crear una sola fila (normalizada)
                                    Dim singleRow = DirectCast(columns.Clone(), String())
                                    singleRow(codidx) = colabCode

                                    If tieneHora Then
                                        singleRow(inicioIdx) = fInicio.ToString("dd/MM/yyyy HH:mm:ss")
                                        singleRow(finIdx) = fFin.ToString("dd/MM/yyyy HH:mm:ss")
                                    Else
                                        ' A single date at midnight in both cells becomes 00:00:00
                                        ' to 23:59:59 of that day; this is the case that made a
                                        ' same-day midnight pair trigger the rewrite.
                                        singleRow(inicioIdx) = New DateTime(fInicio.Year, fInicio.Month, fInicio.Day, 0, 0, 0).ToString("dd/MM/yyyy HH:mm:ss")
                                        singleRow(finIdx) = New DateTime(fFin.Year, fFin.Month, fFin.Day, 23, 59, 59).ToString("dd/MM/yyyy HH:mm:ss")
                                    End If

                                    nuevasFilas.Add(String.Join(ControlChars.Tab, singleRow))

                                Else
                                    ' Rango multi-día: una fila por cada fecha; el primer y último día conservan la hora original (si la hay)
                                    Dim currentDate = fInicio.Date
                                    ' Walks every calendar day from start to end inclusive. With
                                    ' times, day 1 at 09:00 to day 3 at 13:00 yields three rows:
                                    ' 09:00:00–23:59:59, 00:00:00–23:59:59 and 00:00:00–13:00:00.
                                    ' Without times, every row spans 00:00:00–23:59:59.
                                    While currentDate <= fFin.Date
                                        Dim lineRow = DirectCast(columns.Clone(), String())
                                        lineRow(codidx) = colabCode

                                        If tieneHora AndAlso currentDate = fInicio.Date Then
                                            ' primera fila del rango: usar hora original de inicio y poner fin en la misma fecha a final de día
                                            lineRow(inicioIdx) = fInicio.ToString("dd/MM/yyyy HH:mm:ss")
                                            lineRow(finIdx) = New DateTime(currentDate.Year, currentDate.Month, currentDate.Day, 23, 59, 59).ToString("dd/MM/yyyy HH:mm:ss")
                                        ElseIf tieneHora AndAlso currentDate = fFin.Date Then
                                            ' última fila del rango: usar hora original de fin y poner inicio en la misma fecha a inicio de día
                                            lineRow(inicioIdx) = New DateTime(currentDate.Year, currentDate.Month, currentDate.Day, 0, 0, 0).ToString("dd/MM/yyyy HH:mm:ss")
                                            lineRow(finIdx) = fFin.ToString("dd/MM/yyyy HH:mm:ss")
                                        Else
                                            ' fila día completo
                                            lineRow(inicioIdx) = New DateTime(currentDate.Year, currentDate.Month, currentDate.Day, 0, 0, 0).ToString("dd/MM/yyyy HH:mm:ss")
                                            lineRow(finIdx) = New DateTime(currentDate.Year, currentDate.Month, currentDate.Day, 23, 59, 59).ToString("dd/MM/yyyy HH:mm:ss")
                                        End If

                                        nuevasFilas.Add(String.Join(ControlChars.Tab, lineRow))
                                        currentDate = currentDate.AddDays(1)
                                    End While
                                End If

                            Next
                        Next

                        ' Si detectamos problemas, mostrar alerta con los ejemplos
                        If colaboradoresProblematicos.Count > 0 Then
                            ' At most five cases are shown. With seven inverted lines, the message
                            ' lists five and ends with '... y 2 registro(s) más'.
                            Dim mensajeAlerta = String.Join(Environment.NewLine, colaboradoresProblematicos.Take(5))
                            If colaboradoresProblematicos.Count > 5 Then
                                mensajeAlerta &= Environment.NewLine & String.Format("... y {0} registro(s) más", colaboradoresProblematicos.Count - 5)
                            End If

                            despliegaAlertaP360yMessageBox(Me,
                                RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                                "Se detectaron fechas invertidas" & Environment.NewLine & Environment.NewLine &
                                "Los siguientes registros tienen la fecha 'Fin de vacación o ausencia' menor a 'Inicio de vacación o ausencia':" &
                                Environment.NewLine & Environment.NewLine & mensajeAlerta &
                                Environment.NewLine & Environment.NewLine &
                                "Estos registros se pegarán pero quedarán marcados en COLOR NARANJA." & Environment.NewLine &
                                "NO podrá guardar hasta que corrija estos errores.",
                                String.Empty, "Alerta")
                        End If

                        ' SOBRESCRIBE CLIPBOARD CON NUEVAS FILAS (para que el pegado estándar las vea)
                        If nuevasFilas.Count = 0 Then
                            ' If every line was dropped for unparseable dates, the key is consumed
                            ' and nothing is pasted. The clipboard still holds the user's original
                            ' text.
                            e.Handled = True
                            Exit Sub
                        End If
                        ' The expanded rows replace the user's copied text on the clipboard and
                        ' stay there after the paste. They are joined with Environment.NewLine,
                        ' which the CRLF/LF split above would read back line by line.
                        Clipboard.SetText(String.Join(Environment.NewLine, nuevasFilas))


                        ' --------------------------------------------------
                        ' DETECCIÓN SIMPLE DE CASOS PROBLEMÁTICOS (FECHA INVERTIDA)
                        ' IMPORTANTE: SOLO ES INFORMATIVO
                        ' --------------------------------------------------
                    Else


                        ' Without a rewrite the text is pasted exactly as copied. This pass only
                        ' reports pairs whose full date-time end precedes the start, and changes
                        ' nothing.
                        Dim hasProblemas As Boolean = False
                        Dim casosProblematicos As New List(Of String)

                        For Each line In rows

                            If String.IsNullOrWhiteSpace(line) Then
                                Continue For
                            End If

                            Dim columns = line.Split(ControlChars.Tab)

                            Dim inicioIdx = columnMap.First(Function(x) x.Value.ToUpper() = "FECHA_INICIO_VACACION_AUSENCIA").Key
                            Dim finIdx = columnMap.First(Function(x) x.Value.ToUpper() = "FECHA_FIN_VACACION_AUSENCIA").Key
                            Dim codidx = columnMap.FirstOrDefault(Function(x) x.Value.ToUpper() = "COD_COLAB").Key


                            If inicioIdx < columns.Length AndAlso finIdx < columns.Length Then
                                Dim fInicio As DateTime
                                Dim fFin As DateTime

                                If DateTime.TryParse(columns(inicioIdx).Trim(), fInicio) AndAlso
                                  DateTime.TryParse(columns(finIdx).Trim(), fFin) Then

                                    If fFin < fInicio Then
                                        hasProblemas = True

                                        ' Obtenemos colaborador para el informe
                                        Dim colaborador As String = If(codidx < columns.Length, columns(codidx).Trim(), "Sin código")
                                        casosProblematicos.Add(String.Format("Colaborador: {0}, Inicio: {1:dd/MM/yyyy HH:mm}, Fin: {2:dd/MM/yyyy HH:mm}",
                                                                             colaborador, fInicio, fFin))
                                    End If
                                End If
                            End If
                        Next

                        If hasProblemas Then
                            Dim mensajeAlerta = String.Join(Environment.NewLine, casosProblematicos.Take(5))
                            If casosProblematicos.Count > 5 Then
                                mensajeAlerta &= Environment.NewLine & String.Format("... y {0} registro(s) más", casosProblematicos.Count - 5)
                            End If

                            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso,
                                "Se detectaron casos donde fecha 'Fin de vacación o ausencia' menor 'Inicio de vacación o ausencia'" &
                                Environment.NewLine & Environment.NewLine &
                                mensajeAlerta &
                                Environment.NewLine & Environment.NewLine &
                                "Estos registros se marcarán como no válidos.", String.Empty, "Alerta")
                        End If
                    End If

                End If

                ' Pega datos ajustando columnas
                PasteDataFromClipboard(Me, GridViewGestionTiempoNoPromocional, columnMap)
                ' Marking the key as handled stops the grid's own Ctrl+V processing from pasting
                ' the same text a second time.
                e.Handled = True

            Else
                ' Manejo estándar de borrado

                If e.KeyCode = Keys.Delete AndAlso GridViewGestionTiempoNoPromocional.ActiveEditor Is Nothing Then

                    ' GetSelectedRows returns row handles. Deleting through the bound grid marks
                    ' existing DataRows as Deleted and drops Added ones; the database sees this
                    ' only when grabarInformacion runs Update.
                    Dim selectedRows = GridViewGestionTiempoNoPromocional.GetSelectedRows()
                    If selectedRows.Length > 0 Then
                        Dim result = DevExpress.XtraEditors.XtraMessageBox.Show(
                                      $"¿Está seguro de que desea eliminar los {selectedRows.Length} registros seleccionados?",
                                      "Confirmar eliminación",
                                      MessageBoxButtons.YesNo,
                                      MessageBoxIcon.Warning)

                        If result = DialogResult.Yes Then

                            ' Se eliminan de mayor a menor para que los índices de fila no se desplacen
                            For Each rowHandle In selectedRows.OrderByDescending(Function(h) h)
                                If Not GridViewGestionTiempoNoPromocional.IsGroupRow(rowHandle) Then
                                    GridViewGestionTiempoNoPromocional.DeleteRow(rowHandle)
                                End If
                            Next
                        End If

                    End If

                    ' Delete is consumed even when no rows are selected or the user answers No.
                    e.Handled = True
                End If

            End If
        Catch exsql As SqlClient.SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me,
                                            CStr(exsql.Number),
                                                exsql.Message,
                                                exsql.Procedure)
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
    ''' Fires when the grid starts a new row. With 'OperadorGeneralSistemaFunc' it stamps
    ''' fechaTransaccion and defaults the state to 'aprobada' with approval time and user. Without
    ''' the permission only a warning is shown: the new row is not cancelled, and it gets no
    ''' defaults.
    ''' </summary>
    Private Sub GridViewGestionTiempoNoPromocional_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GridViewGestionTiempoNoPromocional.InitNewRow

        Try
            ' VERIFICA PERMISOS
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                Dim view As GridView = CType(sender, GridView)
                ' ASIGNA FECHA/HORA ACTUAL AL ABRIR LA LÍNEA PARA INGRESAR DATOS
                view.SetRowCellValue(e.RowHandle, view.Columns("fechaTransaccion"), DateTime.Now)

                ' ASIGNA POR DEFECTO NUEVOS REGISTROS SOLICITUDES COMO 'APROBADAS' POR SER INFORMACION DESDE EL SUPERVISOR
                Dim estadoActual As String = Nothing
                Dim val = view.GetRowCellValue(e.RowHandle, view.Columns(nombre_campo_estado_vacacion_ausencia))
                estadoActual = If(val IsNot Nothing, val.ToString().Trim().ToLower(), "")

                ' A state that is empty or already 'aprobada' becomes 'aprobada' with an approval
                ' stamp. Any other preset state is left alone and no stamp is written.
                If String.IsNullOrEmpty(estadoActual) OrElse estadoActual = "aprobada" Then
                    view.SetRowCellValue(e.RowHandle, view.Columns(nombre_campo_estado_vacacion_ausencia), "aprobada")
                    view.SetRowCellValue(e.RowHandle, view.Columns("fechaAprobacion"), DateTime.Now)
                    view.SetRowCellValue(e.RowHandle, view.Columns("usuarioAprobacion"), vg_usuario)
                End If

            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                                                   RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally

        End Try

    End Sub


    ''' <summary>
    ''' Colour precedence per data row: an empty cod_colab paints red and stops; otherwise an
    ''' inverted date pair paints orange; dates that fail conversion paint light yellow.
    ''' HighPriority lets the red and orange take precedence over the grid's other row appearances.
    ''' </summary>
    Private Sub GridViewGestionTiempoNoPromocional_RowStyle(sender As Object, e As RowStyleEventArgs) Handles GridViewGestionTiempoNoPromocional.RowStyle

        Dim view As GridView = CType(sender, GridView)

        ' Negative handles, such as group rows and the new-item row, are left unstyled.
        If e.RowHandle >= 0 Then

            ' Código Colaborador vacío
            Dim codigoColab = view.GetRowCellValue(e.RowHandle, "cod_colab")
            ' DBNull converts to an empty string, so a null database code is caught here as well
            ' as Nothing.
            If codigoColab Is Nothing OrElse String.IsNullOrEmpty(codigoColab.ToString()) Then
                e.Appearance.BackColor = Color.Red
                e.Appearance.ForeColor = Color.White
                e.HighPriority = True
                Exit Sub
            End If

            ' Verificar si la fecha Fin es anterior a la fecha Inicio
            Dim fechaInicio = view.GetRowCellValue(e.RowHandle, "fecha_inicio_vacacion_ausencia")
            Dim fechaFin = view.GetRowCellValue(e.RowHandle, "fecha_fin_vacacion_ausencia")

            ' A null date arrives as DBNull and makes Convert.ToDateTime throw, so a row missing
            ' either date ends up light yellow rather than unstyled.
            If fechaInicio IsNot Nothing AndAlso fechaFin IsNot Nothing Then
                Try
                    Dim inicio = Convert.ToDateTime(fechaInicio)
                    Dim fin = Convert.ToDateTime(fechaFin)

                    If fin < inicio Then
                        e.Appearance.BackColor = Color.Orange
                        e.Appearance.ForeColor = Color.Black
                        e.Appearance.FontStyleDelta = FontStyle.Bold
                        e.HighPriority = True
                    End If
                Catch ex As Exception
                    ' Si hay problemas al convertir las fechas, se marca en amarillo
                    e.Appearance.BackColor = Color.LightYellow
                End Try
            End If

        End If

    End Sub


    ' ----------------------------------------------------------------------
    ' CREA NUEVA ENTRADA MANUAL
    ' ----------------------------------------------------------------------

    Private Sub SimpleButtonCrearInformacionTNP_Click(sender As Object, e As EventArgs) Handles SimpleButtonCrearInformacionTNP.Click


        ' Adds a row through the binding source, focuses the last grid row and writes the same
        ' defaults InitNewRow applies to the focused handle. Before that it clears ReadOnly on
        ' every column of the editable grid, and that change stays for the rest of the form's
        ' life.
        Try
            ' Valida que el usuario tenga permisos de creación
            If Not oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                despliegaAlertaP360yMessageBox(Me, "Permiso Denegado", "No tiene permisos para crear un nuevo registro.",
                                 String.Empty, "Acceso Restringido")
                Return
            End If

            ' Crea nuevo registro
            Me.TDIASVACACIONESAUSENCIASBindingSource.AddNew()
            Me.GridViewGestionTiempoNoPromocional.MoveLast()

            ' Habilita edición en todas las columnas
            For Each column As GridColumn In Me.GridViewGestionTiempoNoPromocional.Columns
                column.OptionsColumn.ReadOnly = False
            Next

            ' Asigna valores por defecto
            Dim view As GridView = Me.GridViewGestionTiempoNoPromocional
            Dim focusedRowHandle As Integer = view.FocusedRowHandle
            view.SetRowCellValue(focusedRowHandle, view.Columns("fechaTransaccion"), DateTime.Now)
            view.SetRowCellValue(focusedRowHandle, view.Columns(nombre_campo_estado_vacacion_ausencia), "aprobada")
            view.SetRowCellValue(focusedRowHandle, view.Columns("fechaAprobacion"), DateTime.Now)
            view.SetRowCellValue(focusedRowHandle, view.Columns("usuarioAprobacion"), vg_usuario)

            ' Informar al usuario
            despliegaAlertaP360(Me,
                              "Nuevo registro creado",
                              "Se ha generado una nueva fila editable. Por favor, complete la información necesaria.", String.Empty,
                              My.Resources.info_icon32)

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error al crear nuevo registro")
        End Try


    End Sub

    ''' <summary>
    ''' Copies the workbook shipped under the application folder to a place the user picks,
    ''' overwriting any file already there. A missing source file makes File.Copy throw, which ends
    ''' in the error MessageBox.
    ''' </summary>
    Private Sub SimpleButtonDescargarPlantilla_Click(sender As Object, e As EventArgs) Handles SimpleButtonDescargarPlantillaTNP.Click
        Try
            ' 1. Ruta de la plantilla distribuida con la aplicación
            Dim rutaCarpeta As String = Application.StartupPath
            Dim rutaArchivo As String = Path.Combine(rutaCarpeta, "Resources\Plantillas\PlantillaCargaInformacionMasivaAusenciasYVacaciones.xlsx")

            ' 2. Permitir al usuario seleccionar ubicación de guardado
            Using dialog As New SaveFileDialog()
                dialog.Title = "Guardar Plantilla de Carga"
                dialog.Filter = "Archivos Excel (*.xlsx)|*.xlsx"
                dialog.FileName = "PlantillaCargaInformacionMasivaAusenciasYVacaciones.xlsx"

                If dialog.ShowDialog() = DialogResult.OK Then
                    File.Copy(rutaArchivo, dialog.FileName, True)
                    MessageBox.Show("Plantilla descargada exitosamente.", "Éxito", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    ' 3. Opcional: Abrir el archivo automáticamente
                    If MessageBox.Show("¿Desea abrir la plantilla ahora?", "Abrir Plantilla", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        ' Process.Start with a file path opens the file in the program associated
                        ' with .xlsx on the machine.
                        System.Diagnostics.Process.Start(dialog.FileName)
                    End If
                End If
            End Using
        Catch ex As Exception
            MessageBox.Show("Error al descargar la plantilla: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when a typed value in either date column is about to be committed, and compares it,
    ''' date and time, with the other date already in the row; equal values pass. If either value
    ''' can't be parsed, the edit is accepted, so a row with an empty end date takes any start.
    ''' </summary>
    Private Sub GridViewGestionTiempoNoPromocional_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridViewGestionTiempoNoPromocional.ValidatingEditor
        Dim view As GridView = CType(sender, GridView)

        If view.FocusedColumn.FieldName = "fecha_inicio_vacacion_ausencia" OrElse view.FocusedColumn.FieldName = "fecha_fin_vacacion_ausencia" Then
            Dim nuevaFecha As DateTime
            Dim fechaInicio As DateTime
            Dim fechaFin As DateTime

            If view.FocusedColumn.FieldName = "fecha_inicio_vacacion_ausencia" Then
                ' Validando el campo Fecha Inicio
                If DateTime.TryParse(e.Value?.ToString(), nuevaFecha) Then
                    ' Obtener la fecha de fin actual
                    Dim fechaFinObj = view.GetRowCellValue(view.FocusedRowHandle, "fecha_fin_vacacion_ausencia")
                    If fechaFinObj IsNot Nothing AndAlso DateTime.TryParse(fechaFinObj.ToString(), fechaFin) Then
                        If nuevaFecha > fechaFin Then
                            e.Valid = False
                            e.ErrorText = "La fecha de inicio no puede ser posterior a la fecha de fin"
                        End If
                    End If
                End If
            ElseIf view.FocusedColumn.FieldName = "fecha_fin_vacacion_ausencia" Then
                ' Validando el campo Fecha Fin
                If DateTime.TryParse(e.Value?.ToString(), nuevaFecha) Then
                    ' Obtener la fecha de inicio actual
                    Dim fechaInicioObj = view.GetRowCellValue(view.FocusedRowHandle, "fecha_inicio_vacacion_ausencia")
                    If fechaInicioObj IsNot Nothing AndAlso DateTime.TryParse(fechaInicioObj.ToString(), fechaInicio) Then
                        If nuevaFecha < fechaInicio Then
                            e.Valid = False
                            e.ErrorText = "La fecha de fin de vacación no puede ser anterior a la fecha de inicio de vacación"
                        End If
                    End If
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Paints only the two date cells of an inverted row orange, on top of the row colour from
    ''' RowStyle. e.Handled stays False, so the grid still draws the cell text itself.
    ''' </summary>
    Private Sub GridViewGestionTiempoNoPromocional_CustomDrawCell(sender As Object, e As RowCellCustomDrawEventArgs) Handles GridViewGestionTiempoNoPromocional.CustomDrawCell
        Dim view As GridView = CType(sender, GridView)

        If e.RowHandle >= 0 Then
            ' Verificar si la celda es una de las fechas que queremos evaluar
            If e.Column.FieldName = "fecha_inicio_vacacion_ausencia" OrElse e.Column.FieldName = "fecha_fin_vacacion_ausencia" Then
                Dim fechaInicio = view.GetRowCellValue(e.RowHandle, "fecha_inicio_vacacion_ausencia")
                Dim fechaFin = view.GetRowCellValue(e.RowHandle, "fecha_fin_vacacion_ausencia")

                If fechaInicio IsNot Nothing AndAlso fechaFin IsNot Nothing Then
                    Try
                        Dim inicio = Convert.ToDateTime(fechaInicio)
                        Dim fin = Convert.ToDateTime(fechaFin)

                        If fin < inicio Then
                            ' Resaltar la celda si la fecha fin es menor que la fecha inicio
                            e.Appearance.BackColor = Color.Orange
                            e.Appearance.ForeColor = Color.Black
                            e.Appearance.FontStyleDelta = FontStyle.Bold
                        End If
                    Catch ex As Exception
                        ' Se ignoran errores al convertir fechas
                    End Try
                End If
            End If
        End If
    End Sub

    ' MANEJAR EVENTO DE RIGHT MOUSE UP EN EL GRID DE VISUALIZACIÓN
    Private Sub GridViewHistorialTiempoNoPromocional_MouseUp(sender As Object, e As MouseEventArgs) Handles GridViewHistorialTiempoNoPromocional.MouseUp

        ' The wait form opens on every mouse-up in the history grid, whatever the button.
        ' ContextMenuStrip.Show returns at once, so the Finally closes the wait form while the
        ' menu is still open.
        Try

            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            ' Capturar fila bajo el cursor
            Dim hitInfo As GridHitInfo = GridViewHistorialTiempoNoPromocional.CalcHitInfo(New Point(e.X, e.Y))

            If e.Button = MouseButtons.Right Then

                If hitInfo.InRow Then

                    ' Stored here because the menu's click handler receives no row information and
                    ' must know which request to change.
                    selectedRowIndex = hitInfo.RowHandle

                    ' Leer estado actual para configurar el menú
                    Dim estadoActual = Convert.ToString(GridViewHistorialTiempoNoPromocional.GetRowCellValue(hitInfo.RowHandle, nombre_campo_estado_vacacion_ausencia))

                    PrepararMenuesContextualeParaGridView(estadoActual)

                    ' e.Location is taken relative to the GridControl, so the menu opens at the
                    ' cursor.
                    menuContextualVisualizacionOpciones.Show(GridViewHistorialTiempoNoPromocional.GridControl, e.Location)
                End If
            End If
        Catch exsql As SqlClient.SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me,
                                                            CStr(exsql.Number),
                                                       exsql.Message,
                                                        exsql.Procedure)
        Catch exbusiness As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, exbusiness.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the menu as a disabled header showing the state, a separator and the single change
    ''' item. The item is disabled when the state already equals nuevo_estado_destino, trimmed and
    ''' in any case; otherwise it follows 'OperadorGeneralSistemaFunc'. A state such as 'pendiente'
    ''' still enables it for permitted users, and CambiarEstado_Click then rejects the toggle.
    ''' </summary>
    Private Sub PrepararMenuesContextualeParaGridView(estado As String)
        Try

            menuContextualVisualizacionOpciones.Items.Clear()

            Dim estadoItem As New ToolStripMenuItem(String.Format("Estado actual: {0}",
                                             If(String.IsNullOrWhiteSpace(estado), "(sin estado)", estado)))
            estadoItem.Enabled = False
            menuContextualVisualizacionOpciones.Items.Add(estadoItem)
            menuContextualVisualizacionOpciones.Items.Add(New ToolStripSeparator())

            Dim textoAplicar = String.Format("Cambiar estado a '{0}'...", nuevo_estado_destino)
            Dim miMenu As New ToolStripMenuItem(textoAplicar, Nothing, New EventHandler(AddressOf CambiarEstado_Click))
            miMenu.Name = "mnuCambiarEstadoUnico"
            ' Verifica si el estado actual coincide con 'nuevo_estado_destino'
            Dim isDestino As Boolean = String.Equals(estado?.Trim(), nuevo_estado_destino, StringComparison.OrdinalIgnoreCase)
            Dim hasPrivSeg As Boolean = oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")

            ' Se deshabilita si ya está en el estado destino; en otro caso depende del permiso
            miMenu.Enabled = If(isDestino, False, hasPrivSeg)

            menuContextualVisualizacionOpciones.Items.Add(miMenu)

        Catch ex As Exception

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), "", "Error")

        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Changes one request's state from the history grid in this order: valid row handle, positive
    ''' integer id, non-empty reason, switchable current state, confirmation, then
    ''' DB_AjusteEstadoVacacionAusencia and a reload. Each early Return leaves the database
    ''' untouched.
    ''' </summary>
    Private Sub CambiarEstado_Click(sender As Object, e As EventArgs)
        Try
            If selectedRowIndex < 0 Then
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), "No hay fila seleccionada.", "", "Alerta")
                Return
            End If

            Dim tnpView = GridViewHistorialTiempoNoPromocional

            ' 1) Leer ID de solicitud
            Dim idIngresoObj = tnpView.GetRowCellValue(selectedRowIndex, nombre_campo_id_vacacion_ausencia)
            Dim nIngresoInt As Integer
            ' The id must parse as an integer above zero. DBNull converts to an empty string and
            ' fails the parse, so a row with no id stops here.
            If idIngresoObj Is Nothing OrElse
           Not Integer.TryParse(Convert.ToString(idIngresoObj), nIngresoInt) OrElse
           nIngresoInt <= 0 Then
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), "No se pudo obtener el ID del registro.", "", "Alerta")
                Return
            End If

            ' 2) Leer estado actual antes de modificar (string)
            Dim estadoActual As String = Convert.ToString(tnpView.GetRowCellValue(selectedRowIndex, nombre_campo_estado_vacacion_ausencia))

            ' 3) Pedir motivo que se usara para realizar cambio y guardar
            Dim motivoCambio As String = String.Empty

            ' se crea configuracion y texto InputBox
            Dim inputArgs As New XtraInputBoxArgs() With {
                .Caption = "Motivo cambio de estado solicitud requerido",
                .Prompt = "Ingrese un motivo para justificar el cambio de estado de la solicitud:",
                .DefaultButtonIndex = 0 ' ← esto enfoca el primer botón
            }

            ' aqui se crea un control multilinea listo para escribir la razón del cambio
            ' memo permite pegar texto, enter, etc.
            Dim memo As New MemoEdit()
            memo.Properties.NullValuePrompt = "Escriba aquí el motivo del cambio de estado…"
            memo.Properties.NullValuePromptShowForEmptyValue = True
            ' The typed reason is capped at 500 characters by the editor.
            memo.Properties.MaxLength = 500
            memo.Properties.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
            inputArgs.Editor = memo

            ' se muestra el cuadro y se recibe lo que el usuario escriba
            Dim result = XtraInputBox.Show(inputArgs)

            ' se limpia espacios y revisa que no esté vacío
            motivoCambio = If(result?.ToString().Trim(), String.Empty)

            ' Cancelling yields Nothing, which the If operator turns into String.Empty. Cancelling
            ' and submitting blank text therefore both end at the same validation alert.
            If String.IsNullOrWhiteSpace(motivoCambio) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso,
                "Debe ingresar un motivo para realizar el cambio de estado.",
                "", "Validación requerida")
                Return
            End If

            ' 4) Definir el nuevo estado "toggle"
            Dim estadoActualLC As String = Convert.ToString(estadoActual).Trim().ToLower()
            Dim nuevoEstadoToggle As String = Nothing

            ' Only 'aprobada' and nuevo_estado_destino switch, compared trimmed and lower-cased.
            ' An empty or any other state ends here.
            If estadoActualLC = "aprobada" Then
                nuevoEstadoToggle = nuevo_estado_destino
            ElseIf estadoActualLC = nuevo_estado_destino Then
                nuevoEstadoToggle = "aprobada"
            Else
                XtraMessageBox.Show("Solo se puede alternar el estado cuando está en 'aprobada' o 'denegada'.",
                            My.Resources.mensaje_errorEjecucionProceso, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            ' 5) Confirmación
            Dim conf = XtraMessageBox.Show(
            String.Format("Se modificará el estado de la solicitud {0}.{1}", nIngresoInt, Environment.NewLine) &
            String.Format("Estado actual: '{0}'.{1}", estadoActual, Environment.NewLine) &
            String.Format("Nuevo estado: '{0}'.{1}{2}", nuevoEstadoToggle, Environment.NewLine, Environment.NewLine) &
            "¿Desea continuar?",
            My.Resources.mensaje_grabarInformacion, MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If conf <> DialogResult.Yes Then Return

            ' 6) Ejecutar ajuste de estado en base de datos
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            ' Receives the id, the user and the reason. The computed nuevoEstadoToggle appears
            ' only in the confirmation text and is not passed.
            DB_AjusteEstadoVacacionAusencia(nIngresoInt, vg_usuario, motivoCambio)

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto,
            String.Format("Se actualizó el 'estado' de la solicitud de vacación {0}.", nIngresoInt), "", "Información")

            ' Reloads both tables, which also replaces any unsaved edits in the editable grid when
            ' a fill runs.
            PreparaInformacion()

        Catch exsql As SqlClient.SqlException
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, CStr(exsql.Number), exsql.Message, exsql.Procedure)

        Catch exbusiness As BusinessP360Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso,
                                  exbusiness.errorP360Mensaje, "", "Error")

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso,
                                      LeeExcepcion(ex), "", "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
End Class
