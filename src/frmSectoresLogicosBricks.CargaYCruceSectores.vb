' Loads and saves which logical sectors are assigned to which bricks, shown in a grid. On load and
' on each refresh, refrescarDatos fills five of this form's datasets and one dataset on
' frmColaboradoresxBrickxSegmento. Saving asks for confirmation, sends pending T_BRICKSXSECTOR
' changes through its table adapter and then reloads all the data; answering No discards the
' pending edits instead. Grid rows can only be committed when cod_sector, pobl_cod and sector all
' have values. Refreshing and saving both require the OperadorGeneralSistemaFunc permission.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraSpreadsheet.Model.History
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraSpreadsheet

Partial Class frmSectoresLogicosBricks
    Inherits DevExpress.XtraEditors.XtraForm

   ''' <summary>
   ''' Load handler: resizes the controls, logs that the screen was opened, then loads the data. An
   ''' exception is shown to the user rather than thrown, so a logging or resizing failure does not
   ''' stop the form from opening.
   ''' </summary>
   Private Sub frmSectoresLogicosBricks_Load(sender As Object, e As EventArgs) Handles Me.Load
      Try
         oRedimensionarP360.FindAllControls(Me)
         registraLogConeccionyAccion(Pharma360.vg_usuario, "Configuración Sectores Lógicos x Bricks")
         refrescarDatos()
      Catch ex As Exception
         despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), "", "Error")
      Finally

      End Try
   End Sub

   Private Sub btnRefrescarSectoresBricks_Click(sender As Object, e As EventArgs) Handles btnRefrescarSectoresBricks.Click
      Try
         ' Without the permission, only an alert is shown and no data is reloaded.
         If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
            abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)
            Me.Focus()
            refrescarDatos()
            cerrarP360WaitForm()
         Else
            despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), "", "Alerta")
         End If

      Catch ex As Exception
         cerrarP360WaitForm()
         despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), "", "Error")
      Finally
         ' Finally closes the wait form on every path, including the permission-denied path where
         ' it was never opened.
         cerrarP360WaitForm()
      End Try
   End Sub

   ''' <summary>
   ''' Does the same permission check and reload as btnRefrescarSectoresBricks_Click, step for step.
   ''' </summary>
   Private Sub btnRefrescarSectoresXBricks_Click(sender As Object, e As EventArgs)
      Try
         If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
            abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)
            Me.Focus()
            refrescarDatos()
            cerrarP360WaitForm()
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
   ''' Each Fill replaces the matching table with current database rows. Errors are caught here, so
   ''' a caller's own Catch never sees a fill failure. A failing Fill skips all the fills after it,
   ''' leaving those tables as they were.
   ''' </summary>
   Sub refrescarDatos()
      Try
            Me.T_BRICKSXSECTORTableAdapter.Fill(Me.DS_T_BRICKSXSECTOR.T_BRICKSXSECTOR)
            Me.V_APP_BRICKSXSECTORTableAdapter.Fill(Me.DS_V_APP_BRICKSXSECTOR.V_APP_BRICKSXSECTOR)
            Me.V_APP_BRICKTableAdapter.Fill(Me.DS_V_APP_BRICK.V_APP_BRICK)
            Me.V_INTERFASE_POBLACIONTableAdapter.Fill(Me.PoblacionDataSet.V_INTERFASE_POBLACION)
            Me.T_SECTOR_BRICKTableAdapter.Fill(Me.DS_T_SECTOR_BRICK.T_SECTOR_BRICK)
            ' Fills a table owned by frmColaboradoresxBrickxSegmento, so that form sees the same
            ' sector data after a reload here.
            frmColaboradoresxBrickxSegmento.V_APP_SECTOR_BRICKTableAdapter.Fill(frmColaboradoresxBrickxSegmento.DS_V_APP_SECTOR_BRICK.V_APP_SECTOR_BRICK)
      Catch ex As Exception
         despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), "", "Error")
      Finally
      End Try
   End Sub


  
    Private Sub ToolStripButtonGrabarCruceSectoresLogicosxBricks_Click(sender As Object, e As EventArgs) Handles ToolStripButtonGrabarCruceSectoresLogicosxBricks.Click
      Try
         If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
            Dim answer As Integer
            ' The answer is only read after Validate and EndEdit. YesNo style means only the two
            ' branches below can occur.
            answer = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
            ' Validate and EndEdit push the cell or row still being edited into the dataset, so
            ' that Update or RejectChanges also covers it.
            Me.Validate()
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
            Me.Focus()

            TSECTORBRICKBindingSource.EndEdit()
            If answer = vbYes Then
               ' Update writes every added, changed or deleted row in the dataset. refrescarDatos
               ' then reloads everything, including any values set by the database.
               Me.T_BRICKSXSECTORTableAdapter.Update(Me.DS_T_BRICKSXSECTOR)
               refrescarDatos()
               registraLogConeccionyAccion(Pharma360.vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodInfo.GetCurrentMethod().Name)
               despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, "", My.Resources.DataGrabada_icon32)
            ElseIf answer = vbNo Then
               ' Reverts every pending row in DS_T_BRICKSXSECTOR to its last loaded state, not
               ' just the current row.
               Me.DS_T_BRICKSXSECTOR.RejectChanges()
            End If
            cerrarP360WaitForm()
         Else
            despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), "", "Alerta")
         End If


      Catch ex1 As SqlException
         ' Errors keep the pending edits so the user can correct and save again.
         cerrarP360WaitForm()
         ' Passes the SQL error number, message and procedure on for reporting, without
         ' rethrowing.
         gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex1.Number, ex1.Message, ex1.Procedure)
      Catch ex As Exception
         cerrarP360WaitForm()
         despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), "", "Error")
      Finally
         cerrarP360WaitForm()
      End Try
   End Sub
   ''' <summary>
   ''' Checks three required columns one after another, so each empty one gets its own alert and
   ''' column error. For example, if cod_sector is filled but pobl_cod and sector are empty, the
   ''' user gets two alerts, two columns are marked and e.Valid is False, which keeps the row in
   ''' edit.
   ''' </summary>
   Private Sub GridViewSectoresLogicosBricks_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridViewSectoresLogicosBricks.ValidateRow
      Dim view As GridView = CType(sender, GridView)
      Dim columnItemName As DevExpress.XtraGrid.Columns.GridColumn = Nothing
      Try

            columnItemName = view.Columns("cod_sector")
            ' A DBNull cell makes CStr throw. That jumps to the Catch, which skips the checks
            ' still to come.
            Dim resultado As String = CStr(view.GetRowCellValue(e.RowHandle, columnItemName))
            If String.IsNullOrEmpty(resultado) Then
               despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, "", "ValidacionData")
               e.Valid = False
               view.SetColumnError(columnItemName, My.Resources.mensaje_informacionIncompleta & columnItemName.Caption)

         End If

            columnItemName = view.Columns("pobl_cod")
            resultado = CStr(view.GetRowCellValue(e.RowHandle, columnItemName))
            If String.IsNullOrEmpty(resultado) Then
               despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, "", "ValidacionData")
               e.Valid = False
               view.SetColumnError(columnItemName, My.Resources.mensaje_informacionIncompleta & columnItemName.Caption)

         End If

            columnItemName = view.Columns("sector")
            resultado = CStr(view.GetRowCellValue(e.RowHandle, columnItemName))
            If String.IsNullOrEmpty(resultado) Then
               despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, "", "ValidacionData")
               e.Valid = False
               view.SetColumnError(columnItemName, My.Resources.mensaje_informacionIncompleta & columnItemName.Caption)

         End If

      Catch ex As Exception
         despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, "", "ValidacionData")
         e.Valid = False
         ' columnItemName is assigned before each read, so here it names the column whose read
         ' failed.
         view.SetColumnError(columnItemName, My.Resources.mensaje_informacionIncompleta & columnItemName.Caption)
      End Try
   End Sub


End Class
