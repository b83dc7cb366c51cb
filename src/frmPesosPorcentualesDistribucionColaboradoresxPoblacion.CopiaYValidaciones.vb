' Handles three actions on the percentage-weight distribution grid: copying a year-month version
' to another year-month, checking required cells on grid rows, and saving edited rows to the
' database. All three rely on form-level state set outside these handlers, mainly
' v_anioSegmentosxColaboradorxPoblacion and v_mesSegmentosxColaboradorxPoblacion, which identify
' the currently loaded version, and vg_usuario. InitNewRow fills ANIO, MES and USUARIO on new
' rows, so ValidateRow's required checks on those columns pass without user input. The save path
' pushes the bound DataSet through the table adapter, then re-checks synchronization and reloads
' the data.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmPesosPorcentualesDistribucionColaboradoresxPoblacion
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Copies the loaded source version to the year and month picked in cmbAnioDes and cmbMesDes,
    ''' after two guards and a Yes/No/Cancel confirmation. The Finally closes the wait form on every
    ''' exit, so an error raised during duplication still dismisses it.
    ''' </summary>
    Private Sub btnCopiar_Click(sender As Object, e As EventArgs) Handles btnCopiar.Click
        Try
            Dim mensaje As String
            ' Without a loaded source version there is nothing to copy, so the handler stops
            ' before any prompt or database call.
            If (String.IsNullOrEmpty(v_anioSegmentosxColaboradorxPoblacion) Or String.IsNullOrEmpty(v_mesSegmentosxColaboradorxPoblacion)) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Debe Seleccionar una version válida de la estructura de pesos porcentuales.", "", "Alerta")
                Exit Sub
            End If

            ' The year must match exactly, but the month is compared ignoring case. For example, a
            ' source month "Marzo" and a destination "MARZO" with the same year text count as the
            ' same version and are rejected.
            If (v_anioSegmentosxColaboradorxPoblacion.Equals(cmbAnioDes.Text) And v_mesSegmentosxColaboradorxPoblacion.ToUpper.Equals(cmbMesDes.Text.ToUpper)) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Para poder duplicar, seleccione un mes y año distintos al del origen de copia.", "", "Alerta")
                Exit Sub
            End If

            mensaje = "Con esta acción va a duplicar la estructura de pesos porcentuales de " & cmbVersionPesosPorcentualesRedistribucion.Text & ", para el mes: " & cmbMesDes.Text & " del año: " & cmbAnioDes.Text
            ' Only Yes proceeds. No and Cancel both leave the handler without touching the
            ' database.
            If (MsgBox(mensaje, MsgBoxStyle.YesNoCancel, "Duplicación de versión.") = MsgBoxResult.Yes) Then

                abrirP360WaitForm("Duplicando la estructura de pesos porcentuales...")

                ' The duplication and the version-list refresh both run between this enable call
                ' and the matching disable call further down.
                DB_HabilitamodoCopiaBulk_PobRep()

                ' Arguments are the source year and month, then the destination year and month,
                ' taken straight from the combo text.
                DB_DuplicarPlanPesosPorcentualesColabobaroresSegmentosPoblacion(v_anioSegmentosxColaboradorxPoblacion,
                                                                                v_mesSegmentosxColaboradorxPoblacion,
                                                                                cmbAnioDes.Text,
                                                                                cmbMesDes.Text)

                ' Reloads the version list so the newly created destination version can be
                ' selected.
                refrescaDatosVersiones()
                DB_DesHabilitamodoCopiaBulk_PobRep()

                ' The log entry records the source, the destination and the version marked as
                ' current at the time of the copy.
                registraLogConeccionyAccion(vg_usuario, "Duplicó información de: pesos porcentuales poblaciones, representantes y segmentos competitivos. Desde la version: " & v_anioSegmentosxColaboradorxPoblacion & "-" & v_mesSegmentosxColaboradorxPoblacion & ", hacia la version: " & cmbAnioDes.Text & "-" & cmbMesDes.Text & ". Siendo vigente la version: " & vg_pesos_porcentuales_segmentos_version_vigente_por_poblacion_por_colaborador)

                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, "Copia Finalizada. La copia ha sido efectuada satisfactoriamente, si desea puede trabajar con esa nueva versión.", "", "Informacion")
            End If

        Catch ex As BusinessP360Exception
            ' A BusinessP360Exception shows its own message. Any other exception is shown through
            ' LeeExcepcion.
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, "", "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), "", "Error")
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

#Region "Validaciones Manuales"

    ''' <summary>
    ''' Runs when the user starts a new grid row. With the permission, the row is stamped with the
    ''' loaded version's year and month and the current user, so new rows always belong to the
    ''' version being edited. Without the permission, only an alert is shown. The row then stays
    ''' without ANIO, MES and USUARIO, and ValidateRow rejects it.
    ''' </summary>
    Private Sub DataGridView_Porcentajes_tabla_InitNewRow(sender As Object, e As InitNewRowEventArgs) Handles DataGridView_Porcentajes_tabla.InitNewRow
        Try
            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then

                Dim v_anio As String = v_anioSegmentosxColaboradorxPoblacion
                Dim v_mes As String = v_mesSegmentosxColaboradorxPoblacion
                Dim v_usuario_ As String = vg_usuario


                'obtiene la referencia de la view para expresarse a sí misma en el add new row de la tabla
                Dim view As GridView = sender
                ' sender is the view that raised InitNewRow, which is
                ' DataGridView_Porcentajes_tabla itself. Column lookups and value writes therefore
                ' act on the same view.
                DataGridView_Porcentajes_tabla.SetRowCellValue(e.RowHandle, view.Columns("ANIO"), v_anio)
                DataGridView_Porcentajes_tabla.SetRowCellValue(e.RowHandle, view.Columns("MES"), v_mes)
                DataGridView_Porcentajes_tabla.SetRowCellValue(e.RowHandle, view.Columns("USUARIO"), v_usuario_)

            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), "", "Alerta")
            End If

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), "", "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the grid commits a row and checks nine columns for empty values. Checks do not
    ''' stop at the first failure. A row with three empty cells shows three alerts and gets an error
    ''' marker on each of those columns. Any failure sets e.Valid to False, so the grid refuses to
    ''' commit the row.
    ''' </summary>
    Private Sub DataGridView_Porcentajes_tabla_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles DataGridView_Porcentajes_tabla.ValidateRow
        Dim view As GridView = CType(sender, GridView)
        Dim column As DevExpress.XtraGrid.Columns.GridColumn = Nothing

        Try


            column = view.Columns("COD_LINEA")
            ' CStr on a DBNull cell throws instead of returning an empty string, so such a cell
            ' ends up in the Catch. column is assigned before each read, so the Catch flags the
            ' column whose value failed to convert.
            Dim codLinea As String = CStr(view.GetRowCellValue(e.RowHandle, column))
            If String.IsNullOrEmpty(codLinea) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, "", "ValidacionData")
                e.Valid = False
                view.SetColumnError(column, My.Resources.mensaje_informacionIncompleta & column.Caption)
            End If

            column = view.Columns("COD_SEG")
            Dim codSeg As String = CStr(view.GetRowCellValue(e.RowHandle, column))
            If String.IsNullOrEmpty(codSeg) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, "", "ValidacionData")
                e.Valid = False
                view.SetColumnError(column, My.Resources.mensaje_informacionIncompleta & column.Caption)
            End If

            column = view.Columns("COD_LINEA_QUEAPOYA")
            Dim codLineaQueApoya As String = CStr(view.GetRowCellValue(e.RowHandle, column))
            If String.IsNullOrEmpty(codLineaQueApoya) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, "", "ValidacionData")
                e.Valid = False
                view.SetColumnError(column, My.Resources.mensaje_informacionIncompleta & column.Caption)
            End If


            column = view.Columns("COD_SEG_QUEAPOYA")
            Dim codSegQueApoya As String = CStr(view.GetRowCellValue(e.RowHandle, column))
            If String.IsNullOrEmpty(codSegQueApoya) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, "", "ValidacionData")
                e.Valid = False
                view.SetColumnError(column, My.Resources.mensaje_informacionIncompleta & column.Caption)
            End If


            column = view.Columns("COD_COLAB")
            Dim codColab As String = CStr(view.GetRowCellValue(e.RowHandle, column))
            If String.IsNullOrEmpty(codColab) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, "", "ValidacionData")
                e.Valid = False
                view.SetColumnError(column, My.Resources.mensaje_informacionIncompleta & column.Caption)
            End If

            'No puedo exigir que el Porcentaje original tenga valor en este punto, debido a que el dato, llega en blanco al inicio y se va poblando
            'una vez que se ha corrido el procesamiento desde esta misma ventana.

            column = view.Columns("TIPO")
            ' TIPO is read from the column assigned just above and follows the same empty-value
            ' rule as the other keys.
            Dim tipo As String = CStr(view.GetRowCellValue(e.RowHandle, column))
            If String.IsNullOrEmpty(tipo) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, "", "ValidacionData")
                e.Valid = False
                view.SetColumnError(column, My.Resources.mensaje_informacionIncompleta & column.Caption)
            End If

            column = view.Columns("COD_POBL")
            Dim codPobl As String = CStr(view.GetRowCellValue(e.RowHandle, column))
            If String.IsNullOrEmpty(codPobl) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, "", "ValidacionData")
                e.Valid = False
                view.SetColumnError(column, My.Resources.mensaje_informacionIncompleta & column.Caption)
            End If

            column = view.Columns("USUARIO")
            Dim usuario As String = CStr(view.GetRowCellValue(e.RowHandle, column))
            If String.IsNullOrEmpty(usuario) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, "", "ValidacionData")
                e.Valid = False
                view.SetColumnError(column, My.Resources.mensaje_informacionIncompleta & column.Caption)
            End If

            column = view.Columns("ANIO")
            Dim annio As String = CStr(view.GetRowCellValue(e.RowHandle, column))
            If String.IsNullOrEmpty(annio) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, "", "ValidacionData")
                e.Valid = False
                view.SetColumnError(column, My.Resources.mensaje_informacionIncompleta & column.Caption)
            End If

            column = view.Columns("MES")
            Dim mes As String = CStr(view.GetRowCellValue(e.RowHandle, column))
            If String.IsNullOrEmpty(mes) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, "", "ValidacionData")
                e.Valid = False
                view.SetColumnError(column, My.Resources.mensaje_informacionIncompleta & column.Caption)
            End If

        Catch ex As Exception
            ' An exception skips all remaining checks. It reports the same generic validation
            ' message and marks whichever column was current when the exception occurred.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, "", "ValidacionData")
            e.Valid = False
            view.SetColumnError(column, My.Resources.mensaje_informacionIncompleta & column.Caption)

        End Try

    End Sub

#End Region

    ''' <summary>
    ''' The confirmation is asked first, but Validate, the wait form and EndEdit run whatever the
    ''' answer is. On No, RejectChanges then discards every pending edit in the DataSet, including
    ''' the edit just committed by EndEdit.
    ''' </summary>
    Private Sub btnGrabapesosporcentualesLineasApoyo_Click(sender As Object, e As EventArgs) Handles btnGrabapesosporcentualesLineasApoyo.Click
        Try
            ' MsgBox returns a MsgBoxResult, stored here as an Integer. The later comparison with
            ' DialogResult.Yes works because both enumerations give Yes the value 6.
            Dim result As Integer = MsgBox("Esta información será usada en la Distribución de Pesos porcentuales de Venta y presupuesto de la fuerza de Ventas. ¿Desea Grabar los cambios efectuados? ", MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)


            Validate()

            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            ' EndEdit pushes the row currently being edited into the DataTable. That row is then
            ' included in the Update or reverted by RejectChanges.
            Me.TPORCENTAJESDISTRIBUCIONREPSXPOBLACIONBindingSource.EndEdit()


            If result = DialogResult.Yes Then

                ' Before the TableAdapter.Update call:
                For Each row As DataRow In DS_t_porcentajesdistribucion_repsxpoblacion.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.Rows
                    ' Only modified rows are traced. The trace writes original and current key
                    ' values to the console and changes no data. PORCENTAJE_ORIGINAL is tested for
                    ' DBNull because it can legitimately be empty.
                    If row.RowState = DataRowState.Modified Then

                        Console.WriteLine("Original ANIO: " & row("ANIO", DataRowVersion.Original) & " - New ANIO: " & row("ANIO"))
                        Console.WriteLine("Original MES: " & row("MES", DataRowVersion.Original) & " - New MES: " & row("MES"))
                        Console.WriteLine("Original COD_LINEA: " & row("COD_LINEA", DataRowVersion.Original) & " - New COD_LINEA: " & row("COD_LINEA"))
                        Console.WriteLine("Original COD_SEG: " & row("COD_SEG", DataRowVersion.Original) & " - New COD_SEG: " & row("COD_SEG"))
                        Console.WriteLine("Original COD_POBL: " & row("COD_POBL", DataRowVersion.Original) & " - New COD_POBL: " & row("COD_POBL"))
                        Console.WriteLine("Original COD_COLAB: " & row("COD_COLAB", DataRowVersion.Original) & " - New COD_COLAB: " & row("COD_COLAB"))
                        Console.WriteLine("Original PORCENTAJE_ORIGINAL: " & If(row("PORCENTAJE_ORIGINAL", DataRowVersion.Original) IsNot DBNull.Value, row("PORCENTAJE_ORIGINAL", DataRowVersion.Original).ToString(), "NULL"))
                        Console.WriteLine("New PORCENTAJE_ORIGINAL: " & If(row("PORCENTAJE_ORIGINAL") IsNot DBNull.Value, row("PORCENTAJE_ORIGINAL").ToString(), "NULL"))

                    End If
                Next

                ' Then call Update
                Dim rowsAffected As Integer = Me.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACIONTableAdapter.Update(Me.DS_t_porcentajesdistribucion_repsxpoblacion)

                ' Update returns the total of inserted, updated and deleted rows. Zero also occurs
                ' when there were no pending changes, so the concurrency message appears when
                ' saving with nothing edited.
                If rowsAffected = 0 Then
                    MessageBox.Show("No se actualizaron filas. Verifique que los datos no hayan cambiado desde la última carga.", "Error de Concurrencia", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    ' Marks the saved rows as unchanged. If the check or reload below throws, the
                    ' RejectChanges in the SqlException catch then keeps the saved values instead of
                    ' reverting them.
                    Me.DS_t_porcentajesdistribucion_repsxpoblacion.T_PORCENTAJESDISTRIBUCION_REPSXPOBLACION.AcceptChanges()


                    ' Redraws the grid from the DataTable now that its rows are marked as
                    ' unchanged.
                    DataGridView_Porcentajes_tabla.RefreshData()

                    'A veces, cuando le he actualizado información a la tabla de colaboradores x segmento y aqui se actualiza, la informacioon de "distribución por colaborador por poblacion y segmento, parece que ocurre una desincronización
                    DB_ValidaoSincronizaInformacionPesosPorcentualesPlanVentaFFVV("solovalida", TipoGiraSegmentosApoyo.Text, v_anioSegmentosxColaboradorxPoblacion, v_mesSegmentosxColaboradorxPoblacion)
                    ' The "solovalida" synchronization check above and this reload both run after
                    ' AcceptChanges. An error raised by either leaves the database save in place.
                    preparaInformacion("todos")


                    ' The log text includes this handler's own name, obtained through reflection,
                    ' so renaming the method changes what is logged.
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodBase.GetCurrentMethod().Name)
                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, "", My.Resources.DataGrabada_icon32)

                End If
            Else
                'si no graba cambios, regresa los datos a su estado original.
                Me.DS_t_porcentajesdistribucion_repsxpoblacion.RejectChanges()
            End If

        Catch ex As SqlClient.SqlException
            ' The SQL error number, message and procedure are reported without rethrowing.
            ' RejectChanges then reverts every row still pending, so the grid matches its last
            ' accepted state.
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, CStr(ex.Number), ex.Message, ex.Procedure)
            Me.DS_t_porcentajesdistribucion_repsxpoblacion.RejectChanges()

        Catch ex As BusinessP360Exception

            ' Unlike the SQL path, business and general exceptions leave pending edits in the
            ' DataSet, so the user can retry the save.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, "", "error")

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), "", "Error")
        Finally
            ' Closes the wait form opened before EndEdit on every outcome, including the No answer
            ' and all exception paths.
            cerrarP360WaitForm()
        End Try
    End Sub

End Class

