' Edits, validates and saves grid rows keyed by collaborator code, product code, year and month,
' which are bound through a binding source to a typed dataset and written back by a table adapter.
' When the user holds the general-operator permission, a new row is prefilled with the form's
' working year, month and current user. Row validation then requires those three values plus the
' collaborator and product codes before the grid accepts the row. Saving works only up to a
' configured day of the month, asks for confirmation and then either writes every pending change
' to the database or discards them all. Duplicate-key failures, whether raised by the dataset or
' by SQL Server, are reported as a duplicate assignment.
Imports System.Reflection
Imports System.Data.SqlClient
Imports Seguridad

Partial Public Class frmPesosPorcentualesRubrosModeloComisionesFFVV
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declaraciones"
#End Region

    Private Sub PrintableComponentLinkPivotGridControlPesosRubrosModeloComisiones_CreateMarginalHeaderArea(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLinkPivotGridControlPesosRubrosModeloComisiones.CreateMarginalHeaderArea
        ' The printed title joins the resource title, the working year and month separated by a
        ' slash, and the implementation setting. The two periods variables are the same ones used
        ' to prefill new rows, so the printout names the version being edited.
        v_TituloReporte = My.Resources.recurso_titulo_Pivot_AjustesPesosComisiones & " Versión: " & v_anioPesosComisionesSegmentosxColaborador & "/" & v_mesPesosComisionesSegmentosxColaborador & " - " & vg_laboratorio_implementacion
        CreaCabeceraReportePivots(v_TituloReporte, e)
    End Sub

    Private Sub GridViewPesosRubrosModeloComisiones_InitNewRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GridViewPesosRubrosModeloComisiones.InitNewRow
        Try
            ' Without this permission the new row is still created, but its ANIO, MES and USUARIO
            ' cells stay empty. ValidateRow will then reject the row unless those cells are filled
            ' by hand.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                Dim v_anio As String = v_anioPesosComisionesSegmentosxColaborador
                Dim v_mes As String = v_mesPesosComisionesSegmentosxColaborador
                Dim v_usuario As String = vg_usuario

                Dim View As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
                ' These three cells are filled here so that the matching checks in ValidateRow
                ' pass without the user typing them.
                Me.GridViewPesosRubrosModeloComisiones.SetRowCellValue(e.RowHandle, View.Columns("ANIO"), v_anio)
                Me.GridViewPesosRubrosModeloComisiones.SetRowCellValue(e.RowHandle, View.Columns("MES"), v_mes)
                Me.GridViewPesosRubrosModeloComisiones.SetRowCellValue(e.RowHandle, View.Columns("USUARIO"), v_usuario)
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
        End Try

    End Sub
    Private Sub GridViewPesosRubrosModeloComisiones_ValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridViewPesosRubrosModeloComisiones.ValidateRow
        ' Each check below runs even when an earlier one has failed. A row missing both codes
        ' therefore shows two alerts and marks two columns in error.
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = sender
        Dim column As DevExpress.XtraGrid.Columns.GridColumn = Nothing
        Try

            column = View.Columns("COD_COLAB")
            ' IsNullOrEmpty accepts both a Nothing and an empty string. A cell holding DBNull
            ' makes CStr throw, which sends control to the Catch below. That Catch flags whichever
            ' column was assigned last.
            Dim productCode As String = CStr(View.GetRowCellValue(e.RowHandle, column))
            If String.IsNullOrEmpty(productCode) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                View.SetColumnError(column, My.Resources.mensaje_informacionIncompleta & column.Caption)
            End If


            column = View.Columns("COD_PRODUCTO")
            Dim productCode6 As String = CStr(View.GetRowCellValue(e.RowHandle, column))
            If String.IsNullOrEmpty(productCode6) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                View.SetColumnError(column, My.Resources.mensaje_informacionIncompleta & column.Caption)
            End If

            column = View.Columns("ANIO")
            Dim productCode4 As String = CStr(View.GetRowCellValue(e.RowHandle, column))
            If String.IsNullOrEmpty(productCode4) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                View.SetColumnError(column, My.Resources.mensaje_informacionIncompleta & column.Caption)
            End If

            column = View.Columns("MES")
            Dim productCode5 As String = CStr(View.GetRowCellValue(e.RowHandle, column))
            If String.IsNullOrEmpty(productCode5) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                View.SetColumnError(column, My.Resources.mensaje_informacionIncompleta & column.Caption)
            End If

            column = View.Columns("USUARIO")
            Dim productCode7 As String = CStr(View.GetRowCellValue(e.RowHandle, column))
            If String.IsNullOrEmpty(productCode7) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                View.SetColumnError(column, My.Resources.mensaje_informacionIncompleta & column.Caption)
            End If

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
            e.Valid = False
            View.SetColumnError(column, My.Resources.mensaje_informacionIncompleta & column.Caption)
        End Try

    End Sub

    Private Sub ToolStripBtnGrabarSegmentosxColaborador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripBtnGrabarSegmentosxColaborador.Click

        Try
            ' The save is allowed only while the current day does not exceed the configured
            ' maximum. For example, with a maximum of 10, day 10 can save but day 11 gets the
            ' period-exceeded alert.
            If vg_day <= vg_dia_maximo_cambio Then
                Dim msgBoxResult As Integer
                msgBoxResult = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                ' Validate commits the value still open in a grid editor. EndEdit then pushes the
                ' current row into the dataset, so that Update sees the row the user was typing
                ' in.
                Me.Validate()
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.TPESOSRELATIVOSINCENTIVOSCOLABORADORXSEGMENTOBindingSource.EndEdit()
                ' Any other result leaves the pending changes in the dataset untouched.
                If msgBoxResult = vbYes Then
                    ' Update sends every added, modified and deleted row of the dataset through
                    ' the table adapter.
                    Me.T_PESOS_RELATIVOS_INCENTIVOS_COLABORADORXSEGMENTOTableAdapter.Update(Me.DS_pesos_relativos_incentivos_colaboradorxsegmento)
                    ' GetCurrentMethod.Name records this handler's own name in the action log.
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & MethodBase.GetCurrentMethod.Name)
                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
                ElseIf msgBoxResult = vbNo Then
                    ' RejectChanges reverts every unsaved change in the dataset, not only the
                    ' current row, so all edits since the last save or load are lost.
                    Me.DS_pesos_relativos_incentivos_colaboradorxsegmento.RejectChanges()
                End If
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Periodo fecha excedido. El periodo definido para hacer estos cambios ha sido superado(máximo día " & Convert.ToString(vg_dia_maximo_cambio) & " c/mes), Contacte al Administrador ", String.Empty, "Alerta")
            End If
        Catch oExceptionSql As SqlException
            cerrarP360WaitForm()
            ' SQL Server raises 2627 for a primary key or unique constraint violation and 2601 for
            ' a duplicate key in a unique index. Both mean the collaborator and segment pairing
            ' already exists.
            If oExceptionSql.Number = 2627 OrElse oExceptionSql.Number = 2601 Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Registro Duplicado. El Representante y segmento seleccionado esta ya asociado ", String.Empty, "Alerta")
            Else
                gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, oExceptionSql.Number, oExceptionSql.Message, oExceptionSql.Procedure)
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            ' A ConstraintException is raised by the dataset itself, before the database is
            ' reached, when a local constraint such as a unique key is broken.
            If (TypeOf ex Is System.Data.ConstraintException) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Registro Duplicado. El Representante y segmento seleccionado esta ya asociado ", String.Empty, "Alerta")
            Else
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End If
            ' Any failure, SQL or not, keeps the unsaved edits in the dataset.
        Finally
            ' This runs on every path, including the out-of-period branch, so the wait form is
            ' closed no matter how the handler ends.
            cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub frmPesosPorcentualesRubrosModeloComisionesFFVV_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Every resize of the form hands the whole form to the shared resizer so that its controls
        ' are rescaled together.
        oRedimensionarP360.ResizeAllControls(Me)
    End Sub
End Class
