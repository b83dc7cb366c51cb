' Validates required cells in the plan and item grids and saves both tables of the master-detail
' exclusions dataset. Each grid's ValidateRow handler checks three fields of the row being
' committed. Every empty field raises an alert, blocks the row and puts an error on that column.
' The save button asks for confirmation, pushes pending item edits into the dataset, and then
' either writes every table through the table adapter manager or discards all dataset changes. A
' wait form covers the save, and the Finally block closes it whichever way the save ends.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmAdministracionPlanExclusion
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The three checks are independent, so one row can fail more than once. For example, with
    ''' COD_EXCLUSION filled and ITEM_COD and MOTIVO empty, the user sees two alerts, both columns
    ''' get an error, and e.Valid ends False. That keeps the row from being committed.
    ''' </summary>
    Private Sub DataGridView_planescomerciales_tabla_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles DataGridView_planescomerciales_tabla.ValidateRow
        Dim view As GridView = CType(sender, GridView)
        Dim oColumnaActualValidacion As GridColumn = Nothing
        Dim valorCelda As String

        Try

            oColumnaActualValidacion = view.Columns.ColumnByFieldName("COD_EXCLUSION")
            ' GetRowCellValue returns Object, and the assignment converts it implicitly to String.
            ' Nothing becomes Nothing, which IsNullOrEmpty catches. A DBNull cell makes the
            ' conversion throw, so that case is handled in the Catch block.
            valorCelda = view.GetRowCellValue(e.RowHandle, oColumnaActualValidacion)
            If String.IsNullOrEmpty(valorCelda) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(oColumnaActualValidacion, My.Resources.mensaje_informacionIncompleta & oColumnaActualValidacion.Caption)
            End If

            oColumnaActualValidacion = view.Columns.ColumnByFieldName("ITEM_COD")
            valorCelda = view.GetRowCellValue(e.RowHandle, oColumnaActualValidacion)
            If String.IsNullOrEmpty(valorCelda) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(oColumnaActualValidacion, My.Resources.mensaje_informacionIncompleta & oColumnaActualValidacion.Caption)
            End If

            oColumnaActualValidacion = view.Columns.ColumnByFieldName("MOTIVO")
            valorCelda = view.GetRowCellValue(e.RowHandle, oColumnaActualValidacion)
            If String.IsNullOrEmpty(valorCelda) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(oColumnaActualValidacion, My.Resources.mensaje_informacionIncompleta & oColumnaActualValidacion.Caption)
            End If

        Catch ex As Exception
            ' The Catch reports whichever column oColumnaActualValidacion held when the exception
            ' was raised. Columns after it in the sequence are not checked.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
            e.Valid = False
            view.SetColumnError(oColumnaActualValidacion, My.Resources.mensaje_informacionIncompleta & oColumnaActualValidacion.Caption)
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern for the plan grid, which requires COD_EXCLUSION, VERSION and DESCRIPCION. A
    ''' DBNull cell here also ends the checks early through the Catch.
    ''' </summary>
    Private Sub GridViewControlPlanesExclusion_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridViewControlPlanesExclusion.ValidateRow
        Dim view As GridView = CType(sender, GridView)
        Dim oColumnaActualValidacion As GridColumn = Nothing
        Dim valorCelda As String

        Try

            oColumnaActualValidacion = view.Columns.ColumnByFieldName("COD_EXCLUSION")
            valorCelda = view.GetRowCellValue(e.RowHandle, oColumnaActualValidacion)
            If String.IsNullOrEmpty(valorCelda) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(oColumnaActualValidacion, My.Resources.mensaje_informacionIncompleta & oColumnaActualValidacion.Caption)
            End If

            oColumnaActualValidacion = view.Columns.ColumnByFieldName("VERSION")
            valorCelda = view.GetRowCellValue(e.RowHandle, oColumnaActualValidacion)
            If String.IsNullOrEmpty(valorCelda) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(oColumnaActualValidacion, My.Resources.mensaje_informacionIncompleta & oColumnaActualValidacion.Caption)
            End If

            oColumnaActualValidacion = view.Columns.ColumnByFieldName("DESCRIPCION")
            valorCelda = view.GetRowCellValue(e.RowHandle, oColumnaActualValidacion)
            If String.IsNullOrEmpty(valorCelda) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(oColumnaActualValidacion, My.Resources.mensaje_informacionIncompleta & oColumnaActualValidacion.Caption)
            End If

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
            e.Valid = False
            view.SetColumnError(oColumnaActualValidacion, My.Resources.mensaje_informacionIncompleta & oColumnaActualValidacion.Caption)
        End Try
    End Sub
    Private Sub btngrabarDetallePlanExclusion_Click(sender As Object, e As EventArgs) Handles btngrabarDetallePlanExclusion.Click
        Try
            Dim iResultado As Int32
            ' The answer is read before anything else runs. Validate and EndEdit run whether the
            ' user picks Yes or No.
            iResultado = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)

            Me.Validate()
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            ' EndEdit moves the item row still being edited into the dataset. Without it,
            ' UpdateAll would not see that row, and RejectChanges would not undo it.
            T_PLANEXCLUSION_ITEMSBindingSource.EndEdit()

            If iResultado = MsgBoxResult.Yes Then
                ' UpdateAll sends the pending inserts, updates and deletes of every table in the
                ' dataset in one call. The log entry records the handler's name through
                ' reflection.
                Me.TableAdapterManager.UpdateAll(Me.MasterDetailExclusionesDataSet)
                registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodBase.GetCurrentMethod().Name)
                despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
            End If

            If iResultado = MsgBoxResult.No Then
                ' RejectChanges restores every table to its last accepted values. This includes
                ' the item row just committed by EndEdit.
                Me.MasterDetailExclusionesDataSet.RejectChanges()
            End If

            ' The wait form is closed here on success, before the SqlException alert, and again in
            ' Finally.
            cerrarP360WaitForm()
        Catch ex As SqlException
            cerrarP360WaitForm()
            ' The error number, message and stored procedure name go to the shared SQL alert
            ' handler.
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, CStr(ex.Number), ex.Message, ex.Procedure)

        Catch ex As Exception
            ' Non-SQL failures show a "Control Integridad" alert. One hash value gets fixed text
            ' about deleting the plan's items first; any other value shows the exception message.
            ' Both alerts are parented on Me.Container rather than on the form.
            If ex.GetHashCode().ToString.Equals("64535838") Then
                despliegaAlertaP360yMessageBox(Me.Container, "Control Integridad", "Existen Items asociados a este Plan de Exclusión, primero elimine los detalles del plan de Exclusión", String.Empty, "Informacion")
            Else
                despliegaAlertaP360yMessageBox(Me.Container, "Control Integridad", ex.Message, String.Empty, "Informacion")
            End If
            ' Any other failure keeps the pending plan and item edits, so the user can correct
            ' them and save again.
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
    Private Sub frmAdministracionPlanExclusion_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Resizing is delegated to the shared oRedimensionarP360 helper, which is given the whole
        ' form.
        oRedimensionarP360.ResizeAllControls(Me)
    End Sub
    Private Sub btnGrabaCabeceraPlanExclusion_Click(sender As Object, e As EventArgs) Handles btnGrabaCabeceraPlanExclusion.Click

    End Sub
End Class
