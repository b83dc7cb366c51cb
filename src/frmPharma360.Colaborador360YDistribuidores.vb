' Handlers on the main ribbon form for several tasks. They open the collaborator profile form,
' either for the selected row or in an inherit mode. They reload the item, population and client
' correspondence-by-distributor tables, choosing the query from a toggle switch. They save client
' correspondences after a Yes/No confirmation and open the cost-and-sales window. On resize they
' reposition a button, and they place a "view grid" button beside whichever version combo the user
' enters or changes. Most actions first call
' CheckSecurityPermission2("OperadorGeneralSistemaFunc"), then show a wait form while working, and
' report failures through despliegaAlertaP360yMessageBox using LeeExcepcion(ex).
' cerrarP360WaitForm is called again in Catch and Finally blocks, so it also runs on paths where
' no wait form was opened.
Imports DevExpress.DataAccess.Native.Web
Imports Seguridad.RetrieveSecurity
Imports DevExpress.XtraWizard
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.Dashboard.Native
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Native
Imports Seguridad

Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "FORMULARIO PERFILAMIENTO COLABORADOR360"
    ''' <summary>
    ''' Needs the permission and a current row in BindingSource_DS_Colaborador_admin; otherwise only
    ''' an alert is shown. The Finally block runs on every path, so cerrarP360WaitForm is called
    ''' even when the permission or selection check failed and abrirP360WaitForm never ran.
    ''' </summary>
    Private Sub btnColaborador360_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColaborador360.Click
        Dim dataRowView_panelDetalle As DataRow = Nothing
        Try


            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                If BindingSource_DS_Colaborador_admin.Current IsNot Nothing Then
                    ' Current is cast to DataRowView and unwrapped to its DataRow, so the profile
                    ' form receives the row itself. If the binding source does not list
                    ' DataRowView items, the cast throws and the Catch below reports it.
                    dataRowView_panelDetalle = CType(BindingSource_DS_Colaborador_admin.Current, System.Data.DataRowView).Row
                    abrirP360WaitForm("Abriendo sección de P360Colaborador")
                    registraLogConeccionyAccion(Module_VariablesGlobalesP360.vg_usuario, "Abre la sección sección P360Colaborador")
                    Dim ofrmPerfil360Colaborador = New frmPerfil360Colaborador()

                    ' This overload takes the row and the mode text "VISUALIZAR PERFIL". The
                    ' inherit handler further down passes only a mode.
                    ofrmPerfil360Colaborador.Show(dataRowView_panelDetalle, "VISUALIZAR PERFIL")
                Else
                    despliegaAlertaP360yMessageBox(Me, DataLayer.GetString("Mensaje Informativo"), "Aún no ha seleccionado un colaborador!", String.Empty, "Alerta")
                End If
            Else
                despliegaAlertaP360yMessageBox(Me, DataLayer.GetString("Mensaje Informativo"), DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.Resources.mensaje_errorValidacionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
#End Region


#Region "BUSINNES_DISTRIBUIDOR"

#Region "EventosFeed"
    ''' <summary>
    ''' Picking any version returns the combo to the normal color from
    ''' estableceColorComponenteNormal.
    ''' </summary>
    Private Sub cmbVersionDataSellIn_Redistribucion_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbVersionDataSellIn_Redistribucion.SelectedIndexChanged
        Try
            cmbVersionDataSellIn_Redistribucion.BackColor = estableceColorComponenteNormal()

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try

    End Sub
    ''' <summary>
    ''' On both toggle states V_ITEMS is refilled first, then the correspondence table. IsOn selects
    ''' the FillNoConfigurados query and Off selects the plain Fill, so the switch only changes
    ''' which rows the correspondence grid gets.
    ''' </summary>
    Private Sub ToggleSwitchItemsxDistribuidor_Toggled(sender As System.Object, e As System.EventArgs) Handles ToggleSwitchItemsxDistribuidor.Toggled
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.Resources.mensaje_procesandoInformacion)
                Me.V_ITEMSTableAdapter.Fill(Me.DS_V_ITEMS.V_ITEMS)
                If Me.ToggleSwitchItemsxDistribuidor.IsOn Then
                    Me.T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORTableAdapter.FillNoConfigurados(Me.DS_t_correspondencia_item_x_distribuidor.T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR)
                Else
                    Me.T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORTableAdapter.Fill(Me.DS_t_correspondencia_item_x_distribuidor.T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDOR)
                End If
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, DataLayer.GetString("Mensaje Informativo"), DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
            ' Reached after both the permitted and the denied branch, so the wait form is closed
            ' even when the close inside the If already ran. Focus then returns to this form.
            cerrarP360WaitForm()
            Me.Focus()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the items toggle, applied to populations. The catalog comes from
    ''' V_INTERFASE_POBLACIONTableAdapter1, and the switch chooses between FillNoConfigurados and
    ''' Fill on the population correspondence table.
    ''' </summary>
    Private Sub ToggleSwitchPoblacionesxDistribuidor_Toggled(sender As System.Object, e As System.EventArgs) Handles ToggleSwitchPoblacionesxDistribuidor.Toggled
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.Resources.mensaje_procesandoInformacion)
                Me.V_INTERFASE_POBLACIONTableAdapter1.Fill(Me.PoblacionDataSet.V_INTERFASE_POBLACION)

                If Me.ToggleSwitchPoblacionesxDistribuidor.IsOn Then
                    Me.T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDORTableAdapter.FillNoConfigurados(Me.DS_t_correspondencia_poblacion_x_distribuidor.T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDOR)
                Else
                    Me.T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDORTableAdapter.Fill(Me.DS_t_correspondencia_poblacion_x_distribuidor.T_CORRESPONDENCIA_POBLACION_X_DISTRIBUIDOR)
                End If

                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, DataLayer.GetString("Mensaje Informativo"), DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

            cerrarP360WaitForm()
            Me.Focus()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Opens frmPerfil360Colaborador with only the mode "HEREDAR CONFIGURACION". Unlike the profile
    ''' button, it does not depend on any grid selection.
    ''' </summary>
    Private Sub btnHeredarColaboradores_Click(sender As System.Object, e As System.EventArgs) Handles btnHeredarColaboradores.Click
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.Resources.mensaje_procesandoInformacion)
                Dim ofrmPerfil360Colaborador = New frmPerfil360Colaborador()

                ofrmPerfil360Colaborador.Show("HEREDAR CONFIGURACION")
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, DataLayer.GetString("Mensaje Informativo"), DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' The client catalog is reloaded through refrescarDatosClientes rather than a direct adapter
    ''' Fill. The filtered query on this adapter is named FillByNoConfigurados, not
    ''' FillNoConfigurados as on the item and population adapters.
    ''' </summary>
    Private Sub ToggleSwitchClientesxDistribuidor_Toggled(sender As System.Object, e As System.EventArgs) Handles ToggleSwitchClientesxDistribuidor.Toggled
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.Resources.mensaje_procesandoInformacion)
                refrescarDatosClientes()
                If Me.ToggleSwitchClientesxDistribuidor.IsOn Then
                    Me.T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDORTableAdapter.FillByNoConfigurados(Me.DS_T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR.T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR)
                Else
                    Me.T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDORTableAdapter.Fill(Me.DS_T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR.T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR)
                End If
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, DataLayer.GetString("Mensaje Informativo"), DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
            cerrarP360WaitForm()
            Me.Focus()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' The "Grabó" log entry is written before the permission check and before the user answers. It
    ''' is recorded even when access is denied or the user picks No.
    ''' </summary>
    Private Sub btnGrabarClientesxDistribuidor_Click(sender As System.Object, e As System.EventArgs) Handles btnGrabarClientesxDistribuidor.Click
        Try
            registraLogConeccionyAccion(Module_VariablesGlobalesP360.vg_usuario, "Grabó Clientes x Distribuidor")
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                ' MsgBox returns a MsgBoxResult that is stored as an Integer. It is compared below
                ' against MsgBoxResult.Yes and MsgBoxResult.No.
                Dim ans As Integer = MsgBox(My.Resources.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.Resources.mensaje_grabarInformacion)
                ' Validate commits the value being edited in the focused control. EndEdit then
                ' pushes the current row's edits into the DataSet, so both pending edits reach the
                ' table before Update or RejectChanges acts on it.
                Me.Validate()
                abrirP360WaitForm(My.Resources.Resources.mensaje_procesandoInformacion)
                Me.Focus()
                Me.TCORRESPONDENCIACLIENTEXDISTRIBUIDORBindingSource.EndEdit()
                If ans = MsgBoxResult.Yes Then
                    ' Update sends every inserted, modified and deleted row of the dataset through
                    ' the adapter's commands, not just the current row.
                    Me.T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDORTableAdapter.Update(Me.DS_T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR)
                    ' GetCurrentMethod().Name adds this handler's own name,
                    ' btnGrabarClientesxDistribuidor_Click, to the log text.
                    registraLogConeccionyAccion(Module_VariablesGlobalesP360.vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodBase.GetCurrentMethod().Name)
                    despliegaAlertaP360(Me, My.Resources.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.Resources.DataGrabada_icon32)
                ElseIf ans = MsgBoxResult.No Then
                    ' RejectChanges reverts the whole dataset to its last accepted state. It
                    ' discards all unsaved client correspondence edits, including the edit just
                    ' ended above.
                    Me.DS_T_CORRESPONDENCIA_CLIENTE_X_DISTRIBUIDOR.RejectChanges()
                End If
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, DataLayer.GetString("Mensaje Informativo"), DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch exSQL As SqlClient.SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, exSQL.Number, exSQL.Message, exSQL.Procedure)
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

#End Region

#Region "TOOLBARREDISTRIBUCION"
    ''' <summary>
    ''' Shows the cost-and-sales window only for users with the operator permission; others get the
    ''' standard alert.
    ''' </summary>
    Private Sub btnConfiguracionCyvetixCostosVentas_Click(sender As System.Object, e As System.EventArgs) Handles btnConfiguracionCyvetixCostosVentas.Click
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.Resources.mensaje_procesandoInformacion)
                ' frmCyvetixCostosVentas is used through the VB default form instance, so repeated
                ' clicks show that same instance while it is not disposed.
                frmCyvetixCostosVentas.Show()
                ' Show is modeless and returns at once, so the wait form closes as soon as the
                ' window appears.
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, DataLayer.GetString("Mensaje Informativo"), DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

#End Region
#End Region

#Region "ToolsWidgetsP360"
    ''' <summary>
    ''' The button is not centered horizontally: it sits 100 px in from the right edge and is
    ''' centered vertically in the client area. Example: client 1200x800 with a 150x40 button gives
    ''' X = 1200-150-100 = 950 and Y = (800-40)\2 = 380. The \ operator is integer division.
    ''' </summary>
    Private Sub CenterP360Button()
        Dim buttonWidth As Integer = Me.btnEjecutarfiltroCubos.Width
        Dim buttonHeight As Integer = Me.btnEjecutarfiltroCubos.Height
        Dim controlWidth As Integer = Me.ClientSize.Width
        Dim controlHeight As Integer = Me.ClientSize.Height
        Dim buttonX As Integer = controlWidth - buttonWidth - 100
        Dim buttonY As Integer = (controlHeight - buttonHeight) \ 2
        Me.btnEjecutarfiltroCubos.Location = New System.Drawing.Point(buttonX, buttonY)

    End Sub


    ''' <summary>
    ''' The button is placed first and then every control is rescaled by oRedimensionarP360. Resize
    ''' fires many times while the user drags the border, so failures are only logged, and no dialog
    ''' appears on each event.
    ''' </summary>
    Private Sub frmPharma360_Resize(sender As System.Object, e As System.EventArgs) Handles Me.Resize
        Try
            CenterP360Button()
            oRedimensionarP360.ResizeAllControls(Me)
        Catch ex As Exception
            registraLogConeccionyAccion(Module_VariablesGlobalesP360.vg_usuario, "No se pudo redimensionar la aplicación P360: " & System.Reflection.MethodBase.GetCurrentMethod().Name)
        End Try
    End Sub

    ''' <summary>
    ''' Each version combo routes its Enter event, and for most combos its SelectedIndexChanged
    ''' event as well, to comportamientoMasInfoComboActivo with the sender. A combo wired to both
    ''' can run the method twice in a row, and the second run leaves the same result.
    ''' </summary>
    Private Sub cmbVersionSegmentosCompetitivosFuerzaVentas_SellOut_Enter(sender As System.Object, e As System.EventArgs) Handles cmbVersionSegmentosCompetitivosFuerzaVentas_SellOut.Enter
        comportamientoMasInfoComboActivo(sender)
    End Sub
    Private Sub cmbVersionData_SellOut_Enter(sender As System.Object, e As System.EventArgs) Handles cmbVersionData_SellOut.Enter
        comportamientoMasInfoComboActivo(sender)
    End Sub

    Private Sub cmbVersionSegmentosCompetitivosFuerzaVentas_SellOut_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbVersionSegmentosCompetitivosFuerzaVentas_SellOut.SelectedIndexChanged
        comportamientoMasInfoComboActivo(sender)
    End Sub

    Private Sub cmbVersionRegionesVisitaFuerzaVentas_SellOut_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbVersionRegionesVisitaFuerzaVentas_SellOut.SelectedIndexChanged
        comportamientoMasInfoComboActivo(sender)
    End Sub

    Private Sub cmbVersionPlanesExclusion_SellOut_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbVersionPlanesExclusion_SellOut.SelectedIndexChanged
        comportamientoMasInfoComboActivo(sender)
    End Sub

    ''' <summary>
    ''' The Handles clause decides the control, not the method name. This handler serves
    ''' cmbVersionSegmentos_Mercado.
    ''' </summary>
    Private Sub cmbVersionPresentacionesxSegmento_Mercado_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbVersionSegmentos_Mercado.SelectedIndexChanged
        comportamientoMasInfoComboActivo(sender)
    End Sub

    Private Sub cmbVersionBloquesTerritoriales_Mercado_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbVersionBloquesTerritoriales_Mercado.SelectedIndexChanged
        comportamientoMasInfoComboActivo(sender)
    End Sub

    ''' <summary>
    ''' Despite the name, this handler is wired to cmbVersionSegmentos_RX.
    ''' </summary>
    Private Sub cmbVersionPresentacionesxSegmento_RX_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbVersionSegmentos_RX.SelectedIndexChanged
        comportamientoMasInfoComboActivo(sender)
    End Sub

    Private Sub cmbVersionFicheroMedico_RX_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbVersionFicheroMedico_RX.SelectedIndexChanged
        comportamientoMasInfoComboActivo(sender)
    End Sub

    Private Sub cmbVersionModelo_Comisiones_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbVersionModelo_Comisiones.SelectedIndexChanged
        comportamientoMasInfoComboActivo(sender)
    End Sub

    Private Sub cmbVersionPlanesExclusion_Comisiones_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbVersionPlanesExclusion_Comisiones.SelectedIndexChanged
        comportamientoMasInfoComboActivo(sender)
    End Sub

    Private Sub cmbVersionRegionesVisitaFuerzaVentas_SellOut_Enter(sender As System.Object, e As System.EventArgs) Handles cmbVersionRegionesVisitaFuerzaVentas_SellOut.Enter
        comportamientoMasInfoComboActivo(sender)
    End Sub

    Private Sub cmbVersionPlanesExclusion_SellOut_Enter(sender As System.Object, e As System.EventArgs) Handles cmbVersionPlanesExclusion_SellOut.Enter
        comportamientoMasInfoComboActivo(sender)
    End Sub

    Private Sub cmbVersionData_Mercado_Enter(sender As System.Object, e As System.EventArgs) Handles cmbVersionData_Mercado.Enter
        comportamientoMasInfoComboActivo(sender)
    End Sub


    ''' <summary>
    ''' Wired to the Enter event of cmbVersionSegmentos_Mercado, not to a presentations combo.
    ''' </summary>
    Private Sub cmbVersionPresentacionesxSegmento_Mercado_Enter(sender As System.Object, e As System.EventArgs) Handles cmbVersionSegmentos_Mercado.Enter
        comportamientoMasInfoComboActivo(sender)
    End Sub

    Private Sub cmbVersionBloquesTerritoriales_Mercado_Enter(sender As System.Object, e As System.EventArgs) Handles cmbVersionBloquesTerritoriales_Mercado.Enter
        comportamientoMasInfoComboActivo(sender)
    End Sub

    ''' <summary>
    ''' Wired to the Enter event of cmbVersionSegmentos_RX.
    ''' </summary>
    Private Sub cmbVersionPresentacionesxSegmento_RX_Enter(sender As System.Object, e As System.EventArgs) Handles cmbVersionSegmentos_RX.Enter
        comportamientoMasInfoComboActivo(sender)
    End Sub

    Private Sub cmbVersionFicheroMedico_RX_Enter(sender As System.Object, e As System.EventArgs) Handles cmbVersionFicheroMedico_RX.Enter
        comportamientoMasInfoComboActivo(sender)
    End Sub

    Private Sub cmbVersionData_Comisiones_Enter(sender As System.Object, e As System.EventArgs) Handles cmbVersionData_Comisiones.Enter
        comportamientoMasInfoComboActivo(sender)
    End Sub

    Private Sub cmbVersionModelo_Comisiones_Enter(sender As System.Object, e As System.EventArgs) Handles cmbVersionModelo_Comisiones.Enter
        comportamientoMasInfoComboActivo(sender)
    End Sub

    Private Sub cmbVersionPlanesExclusion_Comisiones_Enter(sender As System.Object, e As System.EventArgs) Handles cmbVersionPlanesExclusion_Comisiones.Enter
        comportamientoMasInfoComboActivo(sender)
    End Sub


    Private Sub cmbVersionData_RX_Enter(sender As System.Object, e As System.EventArgs) Handles cmbVersionData_RX.Enter
        comportamientoMasInfoComboActivo(sender)
    End Sub

    ''' <summary>
    ''' The combo arrives as Object, so any control raising one of the handlers above can reach this
    ''' method. It makes btnVisualizarGridData visible and records the combo as the active one, then
    ''' highlights it with the call-to-action color and moves the button to its right.
    ''' </summary>
    Private Sub comportamientoMasInfoComboActivo(p_comboActivo As Object)
        Try
            abrirP360WaitForm(My.Resources.Resources.mensaje_procesandoInformacion)
            Me.btnVisualizarGridData.Visible = True
            ' The module-level vg_ComboActivoP360 holds the most recent combo that was entered or
            ' changed, until another combo replaces it.
            Module_VariablesGlobalesP360.vg_ComboActivoP360 = p_comboActivo
            Module_VariablesGlobalesP360.vg_ComboActivoP360.BackColor = estableceFocoComponenteCallToActionP360()

            Dim parentLocation As New System.Drawing.Point
            ' The position adds only the immediate parent's offset to the combo's own location. It
            ' matches what the user sees only when btnVisualizarGridData shares a coordinate space
            ' with that parent. Example: parent at (20,100) and combo at (200,30) with width 180
            ' gives X = 20+200+180+10 = 410 and Y = 100+30 = 130.
            parentLocation.X = (Module_VariablesGlobalesP360.vg_ComboActivoP360.Parent.Location.X + Module_VariablesGlobalesP360.vg_ComboActivoP360.Location.X) + Module_VariablesGlobalesP360.vg_ComboActivoP360.Size.Width + 10
            parentLocation.Y = (Module_VariablesGlobalesP360.vg_ComboActivoP360.Parent.Location.Y + Module_VariablesGlobalesP360.vg_ComboActivoP360.Location.Y)
            Me.btnVisualizarGridData.Location = parentLocation
            cerrarP360WaitForm()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            ' Runs after the close in the Try or Catch block, so the wait form is closed a second
            ' time on every path.
            cerrarP360WaitForm()
        End Try

    End Sub
#End Region
End Class
