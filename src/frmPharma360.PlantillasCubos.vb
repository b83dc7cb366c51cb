' Wires buttons and user-control Load events of the main form to other screens, print previews,
' template controls and two dataset saves. Every handler runs inside Try/Catch/Finally and
' brackets its work between abrirP360WaitForm and cerrarP360WaitForm. Errors go to
' despliegaAlertaP360yMessageBox, or, where a SqlException is caught separately, to
' gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion. Most handlers first call
' CheckSecurityPermission2 with "OperadorGeneralSistemaFunc" and show a permission alert if it
' fails. The eight template-control Load handlers each give a user control one pivot grid, a
' display title and a printable link. The two save handlers ask Yes/No, commit binding edits, then
' either push the dataset through its table adapter and log the action or reject the pending
' changes.
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports DevExpress.Utils
Imports Seguridad
Imports Seguridad.RetrieveSecurity
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Data
Imports DevExpress.Export
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraTreeList
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGauges.Base
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Win.Gauges.Linear

Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Makes GridViewGestionClientesListado the view that GridControl_ClientesDistribuidores
    ''' displays, replacing its current MainView; the code reloads no data, it only changes the
    ''' presentation.
    ''' </summary>
    Private Sub Button4_Click_2(sender As Object, e As EventArgs)

        Try

            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            GridControl_ClientesDistribuidores.MainView = GridViewGestionClientesListado

        Catch ex As Exception
            ' On failure the wait form is closed here and again in Finally, so cerrarP360WaitForm
            ' runs twice on that path; on success only the Finally call runs.
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Opens frmPacksyCombos through its default instance without calling CheckSecurityPermission2.
    ''' Show is non-modal, so the wait form closes as soon as the form appears, not when the user is
    ''' done with it.
    ''' </summary>
    Private Sub btnConfiguracionCombos_Click(sender As Object, e As EventArgs) Handles btnConfiguracionCombos.Click
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            frmPacksyCombos.Show()

            ' On success cerrarP360WaitForm runs here and again in Finally; on an exception it
            ' runs in Catch and in Finally.
            cerrarP360WaitForm()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the focused user's stored password with the value GenerateSHA512String returns for
    ''' the resource claveDefaultNuevoUsuarioP360. It then saves the whole DS_Users dataset and
    ''' reloads the Users table.
    ''' </summary>
    Private Sub ToolStripButtonResetearClave_Click(sender As Object, e As EventArgs) Handles ToolStripButtonResetearClave.Click

        Try

            Dim valorRetornoMensajeOpcion As Integer

            ' Without the permission, no question is asked and DS_Users is left untouched; only
            ' the alert at the Else branch is shown.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                ' The question text reads the focused row's colUserName. If that cell value is
                ' Nothing, ToString throws, and the general Catch runs, which also calls
                ' RejectChanges on DS_Users before anything is saved.
                valorRetornoMensajeOpcion = MsgBox("Se reseteará la clave del usuario: " & GridView_SeguridadUsuarios.GetFocusedRowCellValue(colUserName).ToString() & " con la clave: 'default' " & My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)

                ' The question is answered before Validate and EndEdit run, so grid edits still in
                ' progress are committed afterwards and fall into whichever branch the answer
                ' selects.
                Validate()

                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                Me.Focus()
                ' EndEdit pushes the binding source's pending edit into DS_Users, so that Update
                ' sees it on Yes and RejectChanges can roll it back on No.
                Me.UsersBindingSource.EndEdit()

                ' MsgBox returns Yes or No: the YesNo style
                ' allows no other result. Choosing No calls RejectChanges, which discards every
                ' pending edit in DS_Users, not only the password change.
                If valorRetornoMensajeOpcion = MsgBoxResult.Yes Then

                    ' The value is written through the grid view on the focused row;
                    ' UpdateCurrentRow then posts it to the underlying DataRow, which marks the
                    ' row Modified so that Update sends it.
                    GridView_SeguridadUsuarios.SetFocusedRowCellValue(colPassword, GenerateSHA512String(My.Resources.claveDefaultNuevoUsuarioP360))
                    GridView_SeguridadUsuarios.UpdateCurrentRow()

                    ' Update sends every added, modified or deleted row of DS_Users, so other
                    ' unsaved user edits are stored together with the new password.
                    UsersTableAdapter.Update(Me.DS_Users)

                    ' Fill reloads the Users table from the database after the save, so the grid
                    ' shows the stored state rather than the in-memory edits.
                    UsersTableAdapter.Fill(Me.DS_Users.Users)

                    ' GetCurrentMethod().Name yields this handler's own name,
                    ' ToolStripButtonResetearClave_Click, so the log entry identifies which save
                    ' ran.
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodBase.GetCurrentMethod().Name)

                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)

                ElseIf valorRetornoMensajeOpcion = MsgBoxResult.No Then
                    'no
                    DS_Users.RejectChanges()
                End If

                ' Closes the wait form before leaving the permitted branch; Finally closes it
                ' again.
                cerrarP360WaitForm()
            Else
                ' The alert title and text come through RetrieveSecurity.DataLayer.GetString, so
                ' their displayed wording depends on that lookup.
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If

        Catch ex As SqlException

            ' The database error number, message and procedure name go to
            ' gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion. This branch does not call
            ' RejectChanges, so after a database error the edited rows stay pending in DS_Users.
            cerrarP360WaitForm()

            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception

            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

            ' After the error alert, the general Catch discards all pending changes in DS_Users,
            ' including edits unrelated to the password.
            DS_Users.RejectChanges()
        Finally

            cerrarP360WaitForm()

        End Try
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on every toggle of the check button, both checking and unchecking, so
    ''' each click builds the document and opens a new preview.
    ''' </summary>
    Private Sub btnimpAjusteSP_DistribuirPresupuesto_CheckedChanged(sender As Object, e As EventArgs) Handles btnimpAjusteSP_DistribuirPresupuesto.CheckedChanged

        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then


                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                ' The print action is logged before the document is built, so the entry is written
                ' even if CreateDocument or ShowPreview then throws.
                registraLogConeccionyAccion(vg_usuario, "Impresión cubo o dashboard: Ajuste Distribución Plan")

                ' CreateDocument builds the pages from the pivot grid's current layout and data,
                ' and ShowPreview displays those pages, so this call has to come first.
                PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_Ajuste.CreateDocument()
                PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_Ajuste.ShowPreview()

                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If

        Catch ex As Exception
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally
            cerrarP360WaitForm()

        End Try

    End Sub

    ''' <summary>
    ''' Gives the sales template control its pivot grid, display title and printable link. When the
    ''' permission check fails, these three properties are not assigned by this handler, so the
    ''' control is left without a grid or link from it.
    ''' </summary>
    Private Sub UserControlRecuperaryGrabarPlantillaCubosInformacion_VentasFAC_Load(sender As Object, e As EventArgs) Handles UserControlRecuperaryGrabarPlantillaCubosInformacion_VentasFAC.Load
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                'asociación de Pivot info procesada
                UserControlRecuperaryGrabarPlantillaCubosInformacion_VentasFAC.v_pivotGridCubo = PivotGridControl_VentasFACT
                ' The title string is the display name for this cube; it is plain text and does
                ' not bind anything.
                UserControlRecuperaryGrabarPlantillaCubosInformacion_VentasFAC.v_pivotGridCuboNombreNegocio = "Cubo analítico P360° - Ventas(Sell IN)"
                UserControlRecuperaryGrabarPlantillaCubosInformacion_VentasFAC.v_printableComponentLink = PrintableComponentLink_PivotGridControl_VentasFACT

            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
            ' On the denied path the wait form was never opened, yet cerrarP360WaitForm still runs
            ' here and again in Finally.
            cerrarP360WaitForm()

        Catch ex As Exception
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the sales handler above: binds PivotGridControl_RotacionFACT and its
    ''' printable link to the rotation template control, but only when the permission check passes.
    ''' </summary>
    Private Sub UserControlRecuperaryGrabarPlantillaCubosINFORMACION_ROTACIONFAC_Load(sender As Object, e As EventArgs) Handles UserControlRecuperaryGrabarPlantillaCubosINFORMACION_ROTACIONFAC.Load
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                'asociación de Pivot info procesada
                UserControlRecuperaryGrabarPlantillaCubosINFORMACION_ROTACIONFAC.v_pivotGridCubo = PivotGridControl_RotacionFACT
                UserControlRecuperaryGrabarPlantillaCubosINFORMACION_ROTACIONFAC.v_pivotGridCuboNombreNegocio = "Cubo analítico P360° - Rotacion(Sell Out)"
                UserControlRecuperaryGrabarPlantillaCubosINFORMACION_ROTACIONFAC.v_printableComponentLink = PrintableComponentLink_PivotGridControl_RotacionFACT
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
            cerrarP360WaitForm()

        Catch ex As Exception
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Binds PivotGridControl_PlanVentasRotacion and
    ''' PrintableComponentLink_PivotGridControl_PlanNoDistribuido to this template control; the grid
    ''' and the link are assigned separately, so what the control prints depends on the component
    ''' that link is set to.
    ''' </summary>
    Private Sub UserControlRecuperaryGrabarPlantillaCubosInformacion_PLANNoDistrib_Load(sender As Object, e As EventArgs) Handles UserControlRecuperaryGrabarPlantillaCubosInformacion_PLANNoDistrib.Load
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                'asociación de Pivot info procesada
                UserControlRecuperaryGrabarPlantillaCubosInformacion_PLANNoDistrib.v_pivotGridCubo = PivotGridControl_PlanVentasRotacion
                UserControlRecuperaryGrabarPlantillaCubosInformacion_PLANNoDistrib.v_pivotGridCuboNombreNegocio = "Cubo analítico P360° - Presupuesto no distribuido"
                UserControlRecuperaryGrabarPlantillaCubosInformacion_PLANNoDistrib.v_printableComponentLink = PrintableComponentLink_PivotGridControl_PlanNoDistribuido
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
            cerrarP360WaitForm()

        Catch ex As Exception
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Binds PivotGridControl_Plan and its printable link to the budget template control, using the
    ''' same permission check and wait-form pattern.
    ''' </summary>
    Private Sub UserControlRecuperaryGrabarPlantillaCubosInformacion_PLAN_Load(sender As Object, e As EventArgs) Handles UserControlRecuperaryGrabarPlantillaCubosInformacion_PLAN.Load
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                'asociación de Pivot info procesada
                UserControlRecuperaryGrabarPlantillaCubosInformacion_PLAN.v_pivotGridCubo = PivotGridControl_Plan
                UserControlRecuperaryGrabarPlantillaCubosInformacion_PLAN.v_pivotGridCuboNombreNegocio = "Cubo analítico P360° - Presupuesto"
                UserControlRecuperaryGrabarPlantillaCubosInformacion_PLAN.v_printableComponentLink = PrintableComponentLink_PivotGridControl_Plan
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
            cerrarP360WaitForm()

        Catch ex As Exception
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Binds the market-audit sales pivot grid and its printable link to the DDD template control.
    ''' </summary>
    Private Sub UserControlRecuperaryGrabarPlantillaCubosInformacion_DDD_Load(sender As Object, e As EventArgs) Handles UserControlRecuperaryGrabarPlantillaCubosInformacion_DDD.Load
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                'asociación de Pivot info procesada
                UserControlRecuperaryGrabarPlantillaCubosInformacion_DDD.v_pivotGridCubo = PivotGridControl_AuditoriaMercadoFACT
                UserControlRecuperaryGrabarPlantillaCubosInformacion_DDD.v_pivotGridCuboNombreNegocio = "Cubo analítico P360° - Auditoría mercado ventas"
                UserControlRecuperaryGrabarPlantillaCubosInformacion_DDD.v_printableComponentLink = PrintableComponentLink_PivotGridControl_AuditoriaMercadoFACT
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
            cerrarP360WaitForm()

        Catch ex As Exception
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Binds the prescriptions-audit pivot grid and its printable link to the RX template control.
    ''' </summary>
    Private Sub UserControlRecuperaryGrabarPlantillaCubosInformacion_RX_Load(sender As Object, e As EventArgs) Handles UserControlRecuperaryGrabarPlantillaCubosInformacion_RX.Load
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                'asociación de Pivot info procesada
                UserControlRecuperaryGrabarPlantillaCubosInformacion_RX.v_pivotGridCubo = PivotGridControl_AuditoriaPrescripcionesFACT
                UserControlRecuperaryGrabarPlantillaCubosInformacion_RX.v_pivotGridCuboNombreNegocio = "Cubo analítico P360° - Auditoría mercado RX"
                UserControlRecuperaryGrabarPlantillaCubosInformacion_RX.v_printableComponentLink = PrintableComponentLink_PivotGridControl_AuditoriaPrescripcionesFACT
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
            cerrarP360WaitForm()

        Catch ex As Exception
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' The preliminary budget-distribution results get their own template control, separate from
    ''' the results-to-apply control below, each with its own grid and link.
    ''' </summary>
    Private Sub UserControlRecuperaryGrabarPlantillaCubosInformacion_PreliminarDistPlan_Load(sender As Object, e As EventArgs) Handles UserControlRecuperaryGrabarPlantillaCubosInformacion_PreliminarDistPlan.Load
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                'asociación de Pivot info procesada
                UserControlRecuperaryGrabarPlantillaCubosInformacion_PreliminarDistPlan.v_pivotGridCubo = PivotGridControl_SP_DistribuirPresupuesto_ResultadosPreliminares
                UserControlRecuperaryGrabarPlantillaCubosInformacion_PreliminarDistPlan.v_pivotGridCuboNombreNegocio = "Cubo analítico P360° - Distribución presupuesto"
                UserControlRecuperaryGrabarPlantillaCubosInformacion_PreliminarDistPlan.v_printableComponentLink = PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosPreliminares
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
            cerrarP360WaitForm()

        Catch ex As Exception
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Binds the results-to-apply pivot grid and its printable link; it is assigned independently
    ''' of the preliminary-results control above.
    ''' </summary>
    Private Sub UserControlRecuperaryGrabarPlantillaCubosInformacion_SP_DistribuirPresupuesto_Load(sender As Object, e As EventArgs) Handles UserControlRecuperaryGrabarPlantillaCubosInformacion_SP_DistribuirPresupuesto.Load
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                'asociación de Pivot info procesada
                UserControlRecuperaryGrabarPlantillaCubosInformacion_SP_DistribuirPresupuesto.v_pivotGridCubo = PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar
                UserControlRecuperaryGrabarPlantillaCubosInformacion_SP_DistribuirPresupuesto.v_pivotGridCuboNombreNegocio = "Cubo analítico P360° - Distribución presupuesto a aplicar"
                UserControlRecuperaryGrabarPlantillaCubosInformacion_SP_DistribuirPresupuesto.v_printableComponentLink = PrintableComponentLink_PivotGridControl_SP_DistribuirPresupuesto_ResultadosAplicar
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
            cerrarP360WaitForm()

        Catch ex As Exception
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Shows frmPesosPorcentualesRubrosModeloComisionesFFVV non-modally, but only after the
    ''' permission check passes; the wait form closes as soon as the form appears.
    ''' </summary>
    Private Sub btnAdministrarPesosComisiones_Click(sender As Object, e As EventArgs) Handles btnAdministrarPesosComisiones.Click
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                frmPesosPorcentualesRubrosModeloComisionesFFVV.Show()
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As Exception
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Saves the brick data in DS_T_BRICK_DDD after a Yes/No confirmation, following the same
    ''' commit, save or reject sequence as the password reset.
    ''' </summary>
    Private Sub btnBloquesTerritoriales_Click(sender As Object, e As EventArgs) Handles btnBloquesTerritoriales.Click
        Try
            ' The log entry is written before the permission check and before the question, so it
            ' is recorded even when the user is refused or answers No.
            registraLogConeccionyAccion(vg_usuario, "Grabó bricks")

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                Dim valorRetornoMensajeOpcion As Integer

                ' The question is generic and names no record; the answer is read only after
                ' Validate and EndEdit, so pending grid edits fall into the chosen branch.
                valorRetornoMensajeOpcion = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)

                Validate()

                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                Me.Focus()
                ' EndEdit commits the binding source's current edit into DS_T_BRICK_DDD, so that
                ' Update can send it or RejectChanges can undo it.
                Me.TBRICKDDDBindingSource.EndEdit()

                ' On Yes, T_BRICK_DDDTableAdapter.Update sends all pending changes of
                ' DS_T_BRICK_DDD. Unlike the password reset, no Fill follows, so the grid keeps
                ' showing the in-memory rows.
                If valorRetornoMensajeOpcion = MsgBoxResult.Yes Then
                    'si
                    T_BRICK_DDDTableAdapter.Update(Me.DS_T_BRICK_DDD)
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodBase.GetCurrentMethod().Name)

                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)

                ElseIf valorRetornoMensajeOpcion = MsgBoxResult.No Then
                    'no
                    DS_T_BRICK_DDD.RejectChanges()
                End If

                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As SqlException
            ' Neither Catch here calls RejectChanges, so after a failed save the edits remain
            ' pending, and a later Yes sends them again.
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, CStr(ex.Number), ex.Message, ex.Procedure)
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
End Class
