' Manages which catalog items make up each Combo or Pack. The items view is loaded once and split
' by two binding-source filters: one list shows items whose DES_COD is 'Combo' or 'Pack', the
' other shows every other item. The component rows are kept in an editable table that a grid
' checks row by row and a button saves through its table adapter. The load handler, the refresh
' button and every save that passes the permission check all end in preparaInformacion, which
' reloads everything from the database.
Imports DevExpress.XtraGrid.Views.Base

Public Class frmPacksyCombos
    ''' <summary>
    ''' The same resizer instance is used by Load, which passes the form to FindAllControls, and by
    ''' Resize, which passes it to ResizeAllControls.
    ''' </summary>
    Dim oRedimensionarP360 As New Module_ClasesP360.RedimensionarP360

    Private Sub frmPacksyCombos_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            oRedimensionarP360.FindAllControls(Me)
            preparaInformacion()
            registraLogConeccionyAccion(vg_usuario, "Ingresó a interface Packs y Combos")
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Also closes the wait form, so the save handler can call it while the wait form is still
    ''' open.
    ''' </summary>
    Public Sub preparaInformacion()
        Try
            Me.V_ITEMSTableAdapter.Fill(Me.DS_V_ITEMS.V_ITEMS)
            ' The two filters split one filled table into two lists without a second query.
            Me.VITEMSBindingSourcePACKSYCOMBOS.Filter = "DES_COD IN ('Combo','Pack')"
            ' isnull maps a missing DES_COD to an empty string, so an item with no code fails NOT
            ' IN and lands in this list rather than being dropped. For example, DES_COD null
            ' becomes '', which is not 'Combo' or 'Pack', so the item shows here.
            Me.VITEMSBindingSourceNOPACKSNICOMBOS.Filter = "isnull(DES_COD,'') NOT IN ('Combo','Pack')"
            Me.V_DETALLE_COMBOSYPACKSTableAdapter.Fill(Me.DS_V_DETALLE_COMBOSYPACKS.V_DETALLE_COMBOSYPACKS)
            Me.T_DETALLE_COMBOSYPACKSTableAdapter.Fill(Me.DS_T_DETALLE_COMBOSYPACKS.T_DETALLE_COMBOSYPACKS)
            ' Groups are expanded only after the fill, so freshly loaded groups open expanded.
            GridViewVisualizarCombosyPacks.ExpandAllGroups()

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub


    Private Sub btnRefreshLineas_Click(sender As Object, e As EventArgs) Handles btnRefreshLineas.Click
        preparaInformacion()
    End Sub

    ''' <summary>
    ''' Rejects a detail row if any of ITEM_ID_COMBO, ITEM_ID, CANTIDAD or PESO is empty. Each
    ''' column is checked on its own, so a row with three empty cells shows three alerts and gets
    ''' three column errors.
    ''' </summary>
    Private Sub DataGridView_repsxpoblaciones_tabla_ValidateRow(sender As Object, e As ValidateRowEventArgs) Handles DataGridView_repsxpoblaciones_tabla.ValidateRow
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim c As DevExpress.XtraGrid.Columns.GridColumn = Nothing
        Try

            c = view.Columns("ITEM_ID_COMBO")
            ' Convert.ToString turns a DBNull cell into an empty string, so a null cell fails the
            ' same test as a blank one.
            Dim str As String = Convert.ToString(view.GetRowCellValue(e.RowHandle, c))
            If String.IsNullOrEmpty(str) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera,
                                    My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(c, My.Resources.mensaje_informacionIncompleta + c.Caption)
            End If

            c = view.Columns("ITEM_ID")
            str = Convert.ToString(view.GetRowCellValue(e.RowHandle, c))
            If String.IsNullOrEmpty(str) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera,
                                    My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(c, My.Resources.mensaje_informacionIncompleta + c.Caption)
            End If
            c = view.Columns("CANTIDAD")
            str = Convert.ToString(view.GetRowCellValue(e.RowHandle, c))
            If String.IsNullOrEmpty(str) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera,
                                    My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(c, My.Resources.mensaje_informacionIncompleta + c.Caption)
            End If
            c = view.Columns("PESO")
            str = Convert.ToString(view.GetRowCellValue(e.RowHandle, c))
            If String.IsNullOrEmpty(str) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera,
                                    My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(c, My.Resources.mensaje_informacionIncompleta + c.Caption)
            End If
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera,
                                    My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
            e.Valid = False
            ' c still holds the last column assigned before the exception, so the error is marked
            ' on that column.
            view.SetColumnError(c, My.Resources.mensaje_informacionIncompleta + c.Caption)
        End Try
    End Sub

    Private Sub bnGrabarCombosyPacks_Click(sender As Object, e As EventArgs) Handles bnGrabarCombosyPacks.Click
        Try
            'Si el operador tiene seguridad OK puede navegar en el formulario y ver los datos
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                Dim mensaje As Integer = 0
                Dim msg As String = "Esta información será usada para definir los components de un Combo o Pack? "
                ' The question is asked before the pending edit is committed, so both answers
                ' still pass through Validate and EndEdit below.
                mensaje = MsgBox(msg, vbYesNo, My.Resources.mensaje_grabarInformacion)
                Me.Validate()
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                ' EndEdit pushes the row being edited into the DataTable; without it, Update would
                ' not see that row.
                Me.TDETALLECOMBOSYPACKSBindingSource.EndEdit()
                If mensaje = vbYes Then
                    Me.T_DETALLE_COMBOSYPACKSTableAdapter.Update(Me.DS_T_DETALLE_COMBOSYPACKS)
                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodBase.GetCurrentMethod().Name)

                ElseIf mensaje = vbNo Then
                    ' Discards every pending change in the dataset, not just the current row.
                    Me.DS_T_DETALLE_COMBOSYPACKS.RejectChanges()
                End If
                ' This log entry is written whether the user answered Yes or No.
                registraLogConeccionyAccion(vg_usuario, "Grabó información de combos y packs. Usuario:" & vg_usuario)
                ' After saving or discarding, the lists are reloaded so the grids match the
                ' database.
                preparaInformacion()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
            cerrarP360WaitForm()
        Catch ex As SqlClient.SqlException
            cerrarP360WaitForm()
            ' SQL errors go to a handler that receives the error number, message and procedure.
            ' The dataset is left untouched, so the pending edits remain.
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            ' A failed save keeps the pending edits for another try, as after a SqlException.
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub frmPacksyCombos_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Runs on every resize and uses the control list gathered when the form loaded.
        oRedimensionarP360.ResizeAllControls(Me)
    End Sub
End Class
