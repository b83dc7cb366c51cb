' Checks and saves the sector–brick grid of frmSectoresLogicosBricks. The grid rejects rows
' missing a sector or brick code, and a toolbar button writes the pending edits of
' DS_T_SECTOR_BRICK through T_SECTOR_BRICKTableAdapter. A button inside the grid passes the
' current row's codes to DB_CopiaBricksdePoblacionABricksxSector. Both buttons first check the
' "OperadorGeneralSistemaFunc" permission, show a wait form while working, and call refrescarDatos
' after the database changes.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns

Imports System.Data.SqlClient

Imports Seguridad.RetrieveSecurity
Imports Seguridad.RetrieveSecurity.DataLayer
Imports Pharma360.Module_VariablesGlobalesP360
Imports Pharma360.Module_rutinasGlobalesPharma360
Imports Pharma360.Module_CapaAccesoDatos
Imports Pharma360.Module_ClasesP360
Imports Pharma360.Module_AlertasMensajesSistema

Partial Public Class frmSectoresLogicosBricks
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Varibales Globales"

#End Region


#Region "Validacion datos de la fila"

    ''' <summary>
    ''' Setting e.Valid to False keeps the grid on the edited row. The two checks are independent,
    ''' so a row with both cod_sector and cod_brick empty shows the alert twice and marks both
    ''' columns.
    ''' </summary>
    Private Sub GridViewBricksxSectoresLogicos_ValidateRow(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridViewBricksxSectoresLogicos.ValidateRow
        Dim view As GridView = CType(sender, GridView)
        Dim column As GridColumn = Nothing
        Try
            column = view.Columns("cod_sector")
            ' CStr turns Nothing into an empty string, so an unfilled cell counts as missing. A
            ' DBNull cell makes CStr throw, which reaches the Catch below, so that row is rejected
            ' too.
            Dim val As String = CStr(view.GetRowCellValue(e.RowHandle, column))
            If String.IsNullOrEmpty(val) Then
                Module_rutinasGlobalesPharma360.despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(column, My.Resources.mensaje_informacionIncompleta & column.Caption)
            End If

            column = view.Columns("cod_brick")
            val = CStr(view.GetRowCellValue(e.RowHandle, column))
            If String.IsNullOrEmpty(val) Then
                Module_rutinasGlobalesPharma360.despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(column, My.Resources.mensaje_informacionIncompleta & column.Caption)
            End If


        Catch ex As Exception
            ' Any failure while reading a cell rejects the row; column holds whichever column was
            ' being checked at that moment.
            Module_rutinasGlobalesPharma360.despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
            e.Valid = False
            view.SetColumnError(column, My.Resources.mensaje_informacionIncompleta & column.Caption)
        End Try


    End Sub


#End Region

#Region "Grabar y Eliminar Bodega de Territorios"

    Private Sub ToolStripButtonGrabarSectoresLogicosBricks_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonGrabarSectoresLogicosBricks.Click
        Try
            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then
                ' The answer is collected first; Validate and EndEdit then run whatever it is.
                Dim resp As Integer = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                Validate()
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()

                ' EndEdit commits the row still being edited into DS_T_SECTOR_BRICK; without it
                ' the Update call would miss that row's last changes.
                Me.TSECTORBRICKBindingSource.EndEdit()
                If (resp = MsgBoxResult.Yes) Then '#Boton Yes
                    ' Update sends the dataset's added, changed and deleted rows to the database.
                    ' refrescarDatos then reloads the grid, and the action is logged under this
                    ' method's name.
                    Me.T_SECTOR_BRICKTableAdapter.Update(Me.DS_T_SECTOR_BRICK)
                    refrescarDatos()
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " + System.Reflection.MethodBase.GetCurrentMethod().Name)
                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
                ElseIf (resp = MsgBoxResult.No) Then '#Boton No
                    ' RejectChanges rolls back every unsaved row in the dataset, not only the
                    ' current one.
                    Me.DS_T_SECTOR_BRICK.RejectChanges()
                End If
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, GetString("Mensaje Informativo"), GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch exsql As SqlException
            ' Each Catch closes the wait form before its alert. Finally closes it again on every
            ' path.
            cerrarP360WaitForm()

            ' SQL errors, like any other, keep the pending changes in the dataset.
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, CStr(exsql.Number), exsql.Message, exsql.Procedure)
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub


#End Region

#Region "Redimensionar FRM"

    Private Sub frmSectoresLogicosBricks_Resize(sender As System.Object, e As System.EventArgs) Handles Me.Resize
        oRedimensionarP360.ResizeAllControls(Me)
    End Sub

#End Region

#Region "COPIA DE POLITICAS DESDE ZONA-SECTOR LOGICO"
    Private Sub RepositoryItemButtonEditCopiaBloquesTerrotorialesDesdeZonaLogica_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEditCopiaBloquesTerrotorialesDesdeZonaLogica.ButtonClick
        Try
            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then
                ' Uses TSECTORBRICKBindingSource.Current, the grid's focused row.
                Dim row As DataRowView = CType(TSECTORBRICKBindingSource.Current, DataRowView)

                ' A DBNull in any of these cells makes the conversion throw, and the general Catch
                ' reports it.
                Dim cod_sector As Integer = CInt(row.Item("cod_sector"))
                Dim pobl_cod As String = CStr(row.Item("pobl_cod"))
                Dim sector As String = CStr(row.Item("sector"))

                ' For example, a row with pobl_cod "9999" gets the alert and leaves before the
                ' question or any database call; Finally still runs after this Exit Sub.
                If (pobl_cod.Equals("9999") Or String.IsNullOrEmpty(pobl_cod)) Then
                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "No se pueden copiar bloques territoriales desde la población central de este 'Sector Lógico', ya que su población central no está configurada..", String.Empty, "Alerta")
                    Exit Sub
                End If
                Dim resp As Integer = MsgBox(My.Resources.mensaje_copiarBricksDesdePoblacionaSectorLogico, MsgBoxStyle.YesNo, My.Resources.mensaje_alertaEjecucionProceso)
                If (resp = MsgBoxResult.Yes) Then '#Boton Yes

                    abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)

                    ' Sends the row's cod_sector and pobl_cod with the global vg_usuario. The
                    ' following refresh shows the result of the call in the grid.
                    DB_CopiaBricksdePoblacionABricksxSector(cod_sector, pobl_cod, vg_usuario)
                    refrescarDatos()
                    cerrarP360WaitForm()
                End If

            Else
                despliegaAlertaP360yMessageBox(Me, GetString("Mensaje Informativo"), GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch exP360 As BusinessP360Exception
            cerrarP360WaitForm()

            ' BusinessP360Exception carries its own text in errorP360Mensaje, shown here instead
            ' of the LeeExcepcion text used for other errors.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, exP360.errorP360Mensaje, String.Empty, "error")

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub
#End Region

End Class
