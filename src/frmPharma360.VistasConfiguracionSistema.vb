Imports System.Data.SqlClient
Imports Seguridad

Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


#Region "VISTAS CONFIGURACION SISTEMA"

    ''' <summary>
    ''' Save pattern shared by the handlers below: log the attempt, check the permission, ask for
    ''' confirmation, commit pending edits, then call Update on Yes or RejectChanges on No.
    ''' </summary>
    Private Sub ToolStripbtnGrabarPobxDistribuidor_Click(sender As Object, e As EventArgs) Handles btnGrabarPoblacionesxDistribuidor.Click

        ' The Try also encloses the first log call, so if registraLogConeccionyAccion throws,
        ' nothing is saved and the general error alert is shown.
        Try

            ' This is logged before the permission check, so denied attempts are recorded as well.
            registraLogConeccionyAccion(vg_usuario, "Grabó Poblaciones x Distribuidor")

            ' Only operators with the OperadorGeneralSistemaFunc permission may save or reload
            ' these tables.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                Dim pregunta As Integer
                ' The answer is taken before any edit is committed. Whichever button is pressed,
                ' the steps below still run Validate, open the wait form and call EndEdit, and
                ' only then does pregunta choose between Update and RejectChanges.
                pregunta = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)

                ' Validate raises the validation events of the focused control. Under the default
                ' OnValidation binding mode, this pushes a value still in its editor to the bound
                ' row before EndEdit runs.
                Validate()
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Focus()

                ' Commits the row still being edited into the DataTable. Without this, that row's
                ' last change would be missing from Update.
                Me.TCORRESPONDENCIAPOBLACIONXDISTRIBUIDORBindingSource.EndEdit()

                ' The dialog offers only Yes and No, so these two branches cover every answer.
                ' pregunta holds the MsgBoxResult as an Integer and is compared as one.
                If pregunta = MsgBoxResult.Yes Then
                    ' Actualiza usando el TableAdapter
                    T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDORTableAdapter.Update(DS_t_correspondencia_poblacion_x_distribuidor)

                    ' GetCurrentMethod().Name writes the handler's own name into the log, so
                    ' renaming the handler changes the logged text.
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodBase.GetCurrentMethod().Name)

                    ' The success alert appears only when Update returned without throwing. A
                    ' failing row sends control straight to a Catch, which skips both this alert
                    ' and the log line above.
                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
                ElseIf pregunta = MsgBoxResult.No Then
                    ' Discards every pending change in the DataSet, not only the current row. The
                    ' grid goes back to the last loaded or saved values.
                    DS_t_correspondencia_poblacion_x_distribuidor.RejectChanges()
                End If
                ' Closes the wait form on the normal path before Finally runs.
                cerrarP360WaitForm()
            Else
                ' On denial nothing is validated, committed or rejected, so pending edits stay in
                ' DS_t_correspondencia_poblacion_x_distribuidor as they were.
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As SqlException
            ' ex.Number is the SQL Server error number and ex.Procedure the name of the stored
            ' procedure that raised it, empty for plain command text; both go to the shared SQL
            ' alert routine.
            cerrarP360WaitForm()
            ' After an SQL error, as after any other, the pending edits stay in the DataSet and
            ' can be corrected and saved again.
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex.Number, ex.Message, ex.Procedure)

        Catch ex As Exception
            ' Errors that are not SqlException land here. One example is DBConcurrencyException,
            ' which a DataAdapter-based Update raises when an update or delete command affects no
            ' rows.
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            ' This runs on every path, including the denied one where no wait form was opened.
            ' cerrarP360WaitForm must therefore tolerate being called with no form open, or twice.
            cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Saves T_POBLACION with the shared pattern, but in a different order: question, wait form,
    ''' Focus, Validate, then EndEdit. After a successful Update it also calls
    ''' DB_CreaInformacionCatalogosCombosP360 and refrescarDatosPoblaciones. It is the only handler
    ''' here with a BusinessP360Exception catch.
    ''' </summary>
    Private Sub ToolStripbtnGrabarPoblaciones_Click(sender As Object, e As EventArgs) Handles btnGrabarPoblaciones.Click

        Try
            registraLogConeccionyAccion(vg_usuario, "Grabó poblaciones")

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                Dim pregunta As Integer
                pregunta = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)

                ' Here the wait form opens before Validate, the reverse of the distribuidor
                ' handler; in both, the question has already been answered.
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Focus()
                Validate()

                ' Only the row held open by TPOBLACIONBindingSource1 is committed. A row being
                ' edited through another BindingSource on the same table would stay uncommitted
                ' and be missed by Update.
                Me.TPOBLACIONBindingSource1.EndEdit()

                If pregunta = MsgBoxResult.Yes Then
                    ' Update sends each Added, Modified and Deleted row of T_POBLACION separately
                    ' and accepts each one as it succeeds. If the third of five changed rows
                    ' fails, the first two are already saved and marked unchanged, while the other
                    ' three stay pending for another attempt.
                    T_POBLACIONTableAdapter.Update(DS_poblacion_ADM)
                    ' These run only after Update returns without error. If they throw, the rows Update
                    ' already wrote stay saved.
                    DB_CreaInformacionCatalogosCombosP360()
                    ' refrescarDatosPoblaciones is the same routine btnRefreshPoblaciones_Click
                    ' calls, so a successful save ends with the same reload a manual refresh
                    ' performs.
                    refrescarDatosPoblaciones()

                    ' Example: the logged text here ends with
                    ' "ToolStripbtnGrabarPoblaciones_Click", the handler's name, not the button
                    ' name btnGrabarPoblaciones.
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodBase.GetCurrentMethod().Name)

                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)

                ElseIf pregunta = MsgBoxResult.No Then
                    ' RejectChanges on the whole DataSet reverts every table in DS_poblacion_ADM.
                    ' It restores deleted rows, removes added ones and undoes modified values.
                    DS_poblacion_ADM.RejectChanges()
                End If

                cerrarP360WaitForm()

            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex.Number, ex.Message, ex.Procedure)

        Catch ex As Module_rutinasGlobalesPharma360.BusinessP360Exception
            ' This clause must stay above the general Exception catch, because VB uses the first
            ' matching Catch. It shows errorP360Mensaje instead of the LeeExcepcion text.
            cerrarP360WaitForm()
            ' For this exception type the user sees ex.errorP360Mensaje as the detail text.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Reloads populations through refrescarDatosPoblaciones. It writes no log entry, and because
    ''' there is no SqlException clause, a database error reaches the general catch and shows the
    ''' LeeExcepcion text.
    ''' </summary>
    Private Sub btnRefreshPoblaciones_Click(sender As Object, e As EventArgs) Handles btnRefreshPoblaciones.Click

        Try

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                ' No wait form is opened on this path, yet Catch and Finally still close it.
                refrescarDatosPoblaciones()
            Else
                ' A denied refresh leaves the current data, including unsaved edits, untouched.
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
    ''' Reloads T_LINEAS after the permission check only. There is no confirmation and no log entry
    ''' before unsaved edits are replaced.
    ''' </summary>
    Private Sub btnRefreshLineas_Click(sender As Object, e As EventArgs) Handles btnRefreshLineas.Click

        Try

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                ' The wait form opens only after the permission check passes, so it covers just
                ' the Fill.
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Focus()

                ' Fill reloads T_LINEAS from the database, so unsaved edits in it are overwritten.
                T_LINEASTableAdapter1.Fill(DS_lineas_ADM.T_LINEAS)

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
    ''' Saves T_LINEAS with the shared pattern, then reloads the table right after Update. The grid
    ''' then shows the stored values rather than the in-memory ones.
    ''' </summary>
    Private Sub ToolStripBtnGrabarLineas_Click(sender As Object, e As EventArgs) Handles btnGrabarLineas.Click

        Try

            registraLogConeccionyAccion(vg_usuario, "Grabó líneas")

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                Dim pregunta As Integer
                pregunta = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)

                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Focus()
                Validate()

                ' T_LINEASTableAdapter1 both saves and reloads through DS_lineas_ADM;
                ' TLINEASBindingSource3 is the source committed before that.
                Me.TLINEASBindingSource3.EndEdit()

                If pregunta = MsgBoxResult.Yes Then
                    ' Actualiza usando el TableAdapter
                    T_LINEASTableAdapter1.Update(DS_lineas_ADM)

                    ' Recarga el DataSet
                    T_LINEASTableAdapter1.Fill(DS_lineas_ADM.T_LINEAS)

                    ' This log entry and the alert below run only if both Update and the reload
                    ' Fill succeed. If Fill throws, the rows Update wrote stay saved even though
                    ' the error alert appears.
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodBase.GetCurrentMethod().Name)

                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)

                ElseIf pregunta = MsgBoxResult.No Then
                    ' Reverts every table of DS_lineas_ADM to the values from the last Fill or
                    ' accepted save, so no reload is needed.
                    DS_lineas_ADM.RejectChanges()
                End If

                cerrarP360WaitForm()

            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As SqlException
            cerrarP360WaitForm()
            ' Because this handler reloads right after Update, an SqlException here may come from
            ' either the save or the Fill.
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex.Number, ex.Message, ex.Procedure)

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Saves T_SEGMENTOS with the shared pattern. Unlike the lines handler, it does not reload
    ''' after Update, so the grid keeps its in-memory values until btnRefrescarSegmentos_Click or
    ''' btnrefrescaVersionPagos_Click refills the table.
    ''' </summary>
    Private Sub ToolStripbtnGrabarSegmentos_Click(sender As Object, e As EventArgs) Handles btnGrabarSegmentos.Click

        Try

            registraLogConeccionyAccion(vg_usuario, "Grabó segmentos competitivos")

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                Dim pregunta As Integer
                pregunta = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)

                Validate()
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Focus()

                Me.TSEGMENTOSBindingSource.EndEdit()

                If pregunta = MsgBoxResult.Yes Then
                    ' btnrefrescaVersionPagos_Click also refills DS_Segmentos_ADMIN.T_SEGMENTOS,
                    ' so running that refresh before saving drops the segment edits.
                    T_SEGMENTOSTableAdapter.Update(DS_Segmentos_ADMIN)

                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodBase.GetCurrentMethod().Name)

                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)

                ElseIf pregunta = MsgBoxResult.No Then
                    DS_Segmentos_ADMIN.RejectChanges()
                End If

                cerrarP360WaitForm()

            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex.Number, ex.Message, ex.Procedure)

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Refreshes the competitive-segment entries of V_CATALOGOS_MOBILE and the T_SEGMENTOS table,
    ''' and writes no log entry.
    ''' </summary>
    Private Sub btnRefrescarSegmentos_Click(sender As Object, e As EventArgs) Handles btnRefrescarSegmentos.Click

        Try

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Focus()

                'Refrescar los segmentos
                V_CATALOGOS_MOBILETableAdapter.FillByCatalogTypeCode(DS_V_CATALOGOS_MOBILE.V_CATALOGOS_MOBILE, eCatalogosMobile.segmentosCompetitivos)
                ' Both the competitive-segment catalog entries and T_SEGMENTOS are reloaded.
                ' Pending segment edits are overwritten, and no RejectChanges is needed on
                ' failure.
                T_SEGMENTOSTableAdapter.Fill(DS_Segmentos_ADMIN.T_SEGMENTOS)

                ' If the first Fill succeeds and the second throws, the catalog entries are
                ' already reloaded while T_SEGMENTOS keeps its previous rows.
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
    ''' Unlike the other save handlers, this one logs only after a successful save. Denied or
    ''' cancelled attempts leave no log entry.
    ''' </summary>
    Private Sub btnGrabarTablaPesosProductos_Click(sender As Object, e As EventArgs) Handles btnGrabarConfiguracionTablasCalculoModelo2_Incentivos.Click

        ' The whole flow, including the log call after Update, runs inside this Try. An error
        ' while logging after a successful Update therefore shows the error alert even though the
        ' data is saved.
        Try

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                Dim pregunta As Integer
                pregunta = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)

                Validate()
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Focus()

                ' Commits the open row of TPESOPRODUCTOSBindingSource so that DS_t_peso_productos
                ' holds it before Update.
                Me.TPESOPRODUCTOSBindingSource.EndEdit()

                If pregunta = MsgBoxResult.Yes Then
                    ' btnrefrescaVersionPagos_Click also refills
                    ' DS_t_peso_productos.T_PESO_PRODUCTOS, so unsaved weights are lost if that
                    ' refresh runs first.
                    T_PESO_PRODUCTOSTableAdapter.Update(DS_t_peso_productos)

                    ' Example: the entry ends with "btnGrabarTablaPesosProductos_Click", although
                    ' the button handled is btnGrabarConfiguracionTablasCalculoModelo2_Incentivos.
                    ' Log searches must use the method name.
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodBase.GetCurrentMethod().Name)

                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)

                ElseIf pregunta = MsgBoxResult.No Then
                    DS_t_peso_productos.RejectChanges()
                End If

                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex.Number, ex.Message, ex.Procedure)

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub


    ''' <summary>
    ''' Logs only after a successful save. Denied or cancelled attempts leave no log entry.
    ''' </summary>
    Private Sub btngrabarTablaPagos_Click(sender As Object, e As EventArgs) Handles btnGrabarTablasPagosIncentivos.Click

        ' Same order as the populations save: question, wait form, Focus, Validate, then EndEdit
        ' on TTABLAPAGOSBindingSource1.
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                Dim pregunta As Integer
                pregunta = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)

                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Focus()
                Validate()

                Me.TTABLAPAGOSBindingSource1.EndEdit()

                If pregunta = MsgBoxResult.Yes Then
                    ' Actualiza usando el TableAdapter
                    T_TABLA_PAGOSTableAdapter1.Update(DS_t_tabla_pagos_ADMIN)

                    ' Only T_TABLA_PAGOS is written here. V_TABLA_PAGOS and V_VERSION_PAGOS are
                    ' not refilled by this handler; btnrefrescaVersionPagos_Click refills them.
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodBase.GetCurrentMethod().Name)

                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)

                ElseIf pregunta = MsgBoxResult.No Then
                    ' Reverts every table in DS_t_tabla_pagos_ADMIN, not only the rows shown
                    ' through TTABLAPAGOSBindingSource1.
                    DS_t_tabla_pagos_ADMIN.RejectChanges()
                End If

                cerrarP360WaitForm()

            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex.Number, ex.Message, ex.Procedure)

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub


    ''' <summary>
    ''' Reloads every payment table and view plus segments and both product-weight tables. Unsaved
    ''' edits in any of them are overwritten.
    ''' </summary>
    Private Sub btnrefrescaVersionPagos_Click(sender As Object, e As EventArgs) Handles btnrefrescaVersionPagos.Click

        ' The Fills run one after another and are not grouped. If the third Fill throws, the first
        ' two tables are already reloaded, while the rest keep their previous rows, edits
        ' included.
        Try

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Focus()

                T_VERSION_PAGOSTableAdapter.Fill(DS_t_version_pagos_ADMIN.T_VERSION_PAGOS)
                T_TABLA_PAGOSTableAdapter1.Fill(DS_t_tabla_pagos_ADMIN.T_TABLA_PAGOS)

                ' V_TABLA_PAGOS and V_VERSION_PAGOS are read after T_VERSION_PAGOS and
                ' T_TABLA_PAGOS. The four results come from separate reads made one after another,
                ' not from one snapshot.
                V_TABLA_PAGOSTableAdapter.Fill(DS_v_tabla_pagos.V_TABLA_PAGOS)
                V_VERSION_PAGOSTableAdapter.Fill(DS_v_version_pagos.V_VERSION_PAGOS)

                ' In this region T_PESO_PRODUCTOS_MODACR has no save handler and is only refilled
                ' here.
                T_PESO_PRODUCTOS_MODACRTableAdapter.Fill(DS_t_pesoproductos_modacr.T_PESO_PRODUCTOS_MODACR)

                'Refrescar los segmentos
                T_SEGMENTOSTableAdapter.Fill(DS_Segmentos_ADMIN.T_SEGMENTOS)

                'Refrescar peso productos métrica ventas
                T_PESO_PRODUCTOSTableAdapter.Fill(DS_t_peso_productos.T_PESO_PRODUCTOS)

                ' Closes the wait form on the normal path; Finally calls cerrarP360WaitForm again.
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


#End Region

End Class
