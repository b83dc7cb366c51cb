' Holds the main ribbon form's handlers for the master tables: a grid status-icon column, the
' sales-force functions window, commercial plans, collaborator search, the medical panel and the
' product weights. It also holds the launcher for the analytic cubes and dashboards. Most handlers
' follow one pattern: check the "OperadorGeneralSistemaFunc" permission, show the wait form, do
' the work, then close the wait form on success, in Catch and again in Finally. Save handlers
' first ask Yes/No and end the binding edit, then either push the dataset through its table
' adapter and log the action, or reject the pending changes. btnEjecutarfiltroCubos_Click reads
' the choices from UserControlFiltrosGeneralesPrincipal and either opens a dashboard form or calls
' a cube filler. The fillers wrap their errors with the process name and rethrow them for the
' launcher to report.
Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Codigo adicional generado MANUALMENTE"

#End Region


#Region "Tabla Maestra Componentes Grupo"

    ''' <summary>
    ''' Supplies the unbound "imagen" column with a status picture taken from the same row's
    ''' "validacion" value: 0 gives the OK icon, 1 the alert icon and 2 the error icon. For any
    ''' other value, or any other unbound column, e.Value is left unset.
    ''' </summary>
    Private Sub GridView39_CustomUnboundColumnData(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles GridView39.CustomUnboundColumnData
        Dim vistaGrid As New DevExpress.XtraGrid.Views.Grid.GridView
        Dim p_estadoRegistro As Short
        vistaGrid = sender

        ' ListSourceRowIndex points at the data source row, not the visible row, so the status
        ' follows the record even when the grid is sorted or filtered.
        p_estadoRegistro = vistaGrid.GetListSourceRowCellValue(e.ListSourceRowIndex, vistaGrid.Columns("validacion"))

        'Damos a la columna Imagen el valor de ColumnEdit ya que sino muestra el formato de string
        e.Column.ColumnEdit = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit

        ' Example: a row whose validacion is 1 fails this test and the next one assigns the alert
        ' icon. The three conditions exclude each other, so at most one image is set.
        If e.Column.Name.Equals("imagen") = True And p_estadoRegistro = 0 Then e.Value = My.Resources.ok_icon 'OK_icon
        If e.Column.Name.Equals("imagen") = True And p_estadoRegistro = 1 Then e.Value = My.Resources.alert_icon 'Alerta_icon
        If e.Column.Name.Equals("imagen") = True And p_estadoRegistro = 2 Then e.Value = My.Resources.error_icon 'Error_icon

    End Sub

#End Region

#Region "Ir al sitio WEB"
    ''' <summary>
    ''' Process.Start with an http address hands it to the system's default browser. This handler
    ''' and the picture handler below open the same site.
    ''' </summary>
    Private Sub LabelControl12_Click(sender As Object, e As EventArgs)
        System.Diagnostics.Process.Start("http://www.vendor-site.example")
    End Sub
    Private Sub PictureBox27_Click(sender As Object, e As EventArgs)
        System.Diagnostics.Process.Start("http://www.vendor-site.example")
    End Sub

#End Region

#Region "Tabla Maestra Funciones Fuerza Ventas"
    ''' <summary>
    ''' Opens the sales-force functions administration window behind a wait form. Unlike its
    ''' neighbours, this handler does no permission check.
    ''' </summary>
    Private Sub btnadministracionFuncionesFFVV_Click(sender As Object, e As EventArgs) Handles btnadministracionFuncionesFFVV.Click
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            ' Calling Show on the form's class name uses its Visual Basic default instance, so
            ' repeated clicks bring up that same instance rather than a new window.
            frmAdministracionFuncionesFFVV.Show()

            cerrarP360WaitForm()

        Catch ex As Exception
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally
            ' The wait form is closed here even after the success path or the Catch has closed it,
            ' so cerrarP360WaitForm must accept being called when nothing is open.
            cerrarP360WaitForm()

        End Try
    End Sub

#End Region

#Region "Tabla Maestra Módulo Planes comerciales y de apoyo"

#Region "Cubo analítico Historico Cuboventas"
    ''' <summary>
    ''' Changing the historical sales report option rebuilds that report through
    ''' SeteaReporte_CuboHistoricoVentas, but only for users with the general operator permission.
    ''' Other users get the localized "no permission" alert.
    ''' </summary>
    Private Sub rgReportFACTVentas_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgReportFACTVentas.SelectedIndexChanged
        Try
            abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)

            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then
                Me.Focus()

                SeteaReporte_CuboHistoricoVentas()

            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If

            cerrarP360WaitForm()
        Catch ex As Exception
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally
            cerrarP360WaitForm()

        End Try
    End Sub
#End Region

#Region "Tabla Maestra PLANES COMERCIALES Y DE APOYO"

    ''' <summary>
    ''' The permission is checked before the wait form opens, so a denied user sees only the alert.
    ''' Allowed users get the commercial and support plans window.
    ''' </summary>
    Private Sub btnAdministrarPlanesapoyo_Click(sender As Object, e As EventArgs) Handles btnAdministrarPlanesapoyo.Click
        Try
            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                frmPlanesComercialesApoyo.Show()

                cerrarP360WaitForm()

            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If

        Catch ex As Exception
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally
            cerrarP360WaitForm()

        End Try
    End Sub


#End Region

#End Region

#Region "Tabla Maestra C0LABORADOR General"

    ''' <summary>
    ''' Runs on every keystroke. Once the code text has at least 4 characters it refills
    ''' T_COLABORADOR with rows whose collaborator code contains the text. Example: "AB12" searches
    ''' with "%AB12%"; "AB1" runs no query and leaves the previous results in the grid.
    ''' </summary>
    Private Sub TextBox_buscaCodigoAPM_TextChanged(sender As Object, e As EventArgs) Handles TextBox_buscaCodigoAPM.TextChanged
        Try
            abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)

            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then

                If Not TextBox_buscaCodigoAPM.Text.Length < 4 Then
                    ' The surrounding percent signs make the adapter's query a contains match
                    ' rather than a prefix or exact match.
                    Me.T_COLABORADORTableAdapter1.FillByCodigoColaborador(Me.DS_Colaborador_ADMIN.T_COLABORADOR, "%" + TextBox_buscaCodigoAPM.Text + "%")

                End If

            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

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
    ''' Same as the code search, but it matches on the collaborator name. It needs the same
    ''' 4-character minimum and fills the same table, so the last field typed in decides what the
    ''' grid shows.
    ''' </summary>
    Private Sub TextBox_buscaNombreAPM_TextChanged(sender As Object, e As EventArgs) Handles TextBox_buscaNombreAPM.TextChanged
        Try
            abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)

            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then

                If Not TextBox_buscaNombreAPM.Text.Length < 4 Then
                    Me.T_COLABORADORTableAdapter1.FillByNombreColaborador(Me.DS_Colaborador_ADMIN.T_COLABORADOR, "%" + TextBox_buscaNombreAPM.Text + "%")

                End If

            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If

            cerrarP360WaitForm()

        Catch ex As Exception
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally
            cerrarP360WaitForm()

        End Try
    End Sub


#End Region

#Region "TP_Panel_medico"
    ''' <summary>
    ''' Saves the medical panel only while the day in vg_day has not passed vg_dia_maximo_cambio.
    ''' Example: with a maximum of 10, a save on day 12 shows the period-exceeded alert naming day
    ''' 10 and touches no data.
    ''' </summary>
    Private Sub btnGrabarPanelmedico_Click(sender As Object, e As EventArgs) Handles btnGrabarPanelMedico.Click
        Dim Response As Integer
        Try

            If vg_day <= vg_dia_maximo_cambio Then


                ' The question is asked before Validate and EndEdit, so the edit still being typed
                ' is committed to the dataset whichever answer is given.
                Response = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, vbYesNo, My.Resources.mensaje_grabarInformacion)
                Me.Validate()
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                Me.TPANELMEDICOBindingSource.EndEdit()
                If Response = DialogResult.Yes Then

                    ' Update sends every pending insert, change and delete in DS_panel_medico to
                    ' the database in one call. Only after it returns is the action logged and the
                    ' success alert shown.
                    Me.T_PANEL_MEDICOTableAdapter.Update(Me.DS_panel_medico)

                    ' The log entry names the running method, taken from reflection, so each save
                    ' handler writes its own identifier.
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodInfo.GetCurrentMethod.Name)

                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)

                ElseIf Response = vbNo Then
                    ' Answering No discards every unsaved change in the dataset, not only the row
                    ' being edited.
                    Me.DS_panel_medico.RejectChanges()

                End If

                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Periodo fecha excedido. El periodo definido para hacer estos cambios ha sido superado(máximo día " + Convert.ToString(vg_dia_maximo_cambio) + " c/mes), Contacte al Administrador ", String.Empty, "Alerta")
            End If

        Catch ex As SqlClient.SqlException
            ' Database errors go to the SQL alert helper with their error number and stored
            ' procedure name. Other exceptions fall through to the general handler below.
            cerrarP360WaitForm()

            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, CStr(ex.Number), ex.Message, ex.Procedure)

        Catch ex As Exception
            cerrarP360WaitForm()
            ' A constraint error (a duplicate row) gets the duplicate-brick message; every other
            ' exception gets the general one.
            If TypeOf ex Is System.Data.ConstraintException Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Registro Duplicado. El Representante Seleccionado esta ya asociado al Brick", String.Empty, "Alerta")

            Else
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End If

        Finally
            cerrarP360WaitForm()

        End Try
    End Sub
    ''' <summary>
    ''' Reloads the specialties and bricks tables, then the panel rows themselves, for users with
    ''' the operator permission.
    ''' </summary>
    Private Sub btnRefreshPanelMedico_Click(sender As Object, e As EventArgs) Handles btnRefreshPanelMedico.Click
        Try
            If (oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")) Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()

                V_ESPECIALIDADES_MEDICASTableAdapter.Fill(Me.DS_V_ESPECIALIDADES_MEDICAS.V_ESPECIALIDADES_MEDICAS)
                V_APP_BRICKTableAdapter.Fill(Me.DS_V_APP_BRICK_PRINC.V_APP_BRICK)
                T_PANEL_MEDICOTableAdapter.Fill(Me.DS_panel_medico.T_PANEL_MEDICO)

                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As Exception
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally
            cerrarP360WaitForm()

        End Try
    End Sub

#End Region

#Region "TP_PESO_PRODUCTOS_MODACR"

    ''' <summary>
    ''' Saves the product weights used by calculation model 3. It follows the panel's Yes/No,
    ''' EndEdit and Update flow, but it is gated by the operator permission instead of a
    ''' day-of-month limit.
    ''' </summary>
    Private Sub btnGrabarConfiguracionTablasCalculoModelo3_Incentivos_Click(sender As Object, e As EventArgs) Handles btnGrabarConfiguracionTablasCalculoModelo3_Incentivos.Click
        Dim Response As Integer

        Try

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                Response = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, vbYesNo, My.Resources.mensaje_grabarInformacion)

                Me.Validate()

                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()

                Me.TPESOPRODUCTOSMODACRBindingSource.EndEdit()

                If Response = vbYes Then
                    Me.T_PESO_PRODUCTOS_MODACRTableAdapter.Update(Me.DS_t_pesoproductos_modacr)

                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodInfo.GetCurrentMethod.Name)

                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)

                ElseIf Response = vbNo Then
                    ' Rejects every pending change in DS_t_pesoproductos_modacr, restoring the
                    ' values last loaded or saved.
                    Me.DS_t_pesoproductos_modacr.RejectChanges()

                End If

                cerrarP360WaitForm()

            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If

        Catch ex As SqlClient.SqlException
            cerrarP360WaitForm()

            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, CStr(ex.Number), ex.Message, ex.Procedure)

        Catch ex As Exception
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")


        Finally
            cerrarP360WaitForm()

        End Try
    End Sub

#End Region


#Region "Seleccion RIBBON PAGE tab_menuPrincipal_Configurador que determina el reporting app a ejecutar"
    ''' <summary>
    ''' Copies the Value of the selected ListadeItems entry into cmbVersionSegmentos_RX, so the
    ''' segment version follows the chosen data version. With SelectedIndex at -1 the Items lookup
    ''' raises an exception.
    ''' </summary>
    Private Sub cmbVersionData_RX_SelectedIndexChanged(sender As Object, e As EventArgs)
        cmbVersionSegmentos_RX.Text = DirectCast(cmbVersionData_RX.Items(cmbVersionData_RX.SelectedIndex), ListadeItems).Value.ToString()
    End Sub


#End Region

#Region "Ejecución de los cubos o Dashboard"

#Region "Llamado de la función central para ir al cubo o dashboard respectivo"
    ''' <summary>
    ''' Launches the chosen dashboard or cube. The processing bar is started here and always stopped
    ''' in Finally, including on the early Exit Sub paths.
    ''' </summary>
    Private Sub btnEjecutarfiltroCubos_Click(sender As Object, e As EventArgs) Handles btnEjecutarfiltroCubos.Click
        Dim tablaFiltroReportes As DataTable
        tablaFiltroReportes = Nothing

        Dim dTokenRandom As Integer
        dTokenRandom = randomToken()

        Dim local_controlprocesamientocargareportes As UserControlFiltrosGenerales

        Dim p_procesoaEjecutar As String = "DASHBOARDS_GERENCIALES"
        Dim p_tipoDashboardP360 As String = Nothing
        Dim p_opcionComparacion As String = Nothing
        Dim p_agruparCuboGerencial As Boolean = False

        Try

            ' Paired with the "detiene" call in Finally.
            IniciaoDetieneBarraProcesamientoP360("inicia")

            'Verificamos si el sistema no esta procesando ya una carga o actualización de informaciion
            vg_ventas_carga_procesando = False

            Dim resultadoCargandoData As DataTable
            ' Checks whether a sales load is in progress. The top 1 row with isnull gives 0 when
            ' PROCESANDO is null, and if the table is empty the flag stays False.
            resultadoCargandoData = ObtieneDatosComoDataSource("select top 1 isnull(PROCESANDO,0) procesando from T_CONTROLCARGAVENTAS")
            If resultadoCargandoData.Rows.Count = 1 Then
                vg_ventas_carga_procesando = resultadoCargandoData.Rows(0).Item("procesando").ToString
            End If
            If vg_ventas_carga_procesando Then
                despliegaAlertaP360yMessageBox(Me, "Operación restringida este instante", My.Resources.mensaje_procesamientoCargasVentas, String.Empty, "Alerta")
                ' Exit Sub inside Try still runs Finally, so the bar is stopped and the wait form
                ' is closed.
                Exit Sub
            Else
                'Proceso la consulta
                local_controlprocesamientocargareportes = UserControlFiltrosGeneralesPrincipal

                ' When the filter control names no process, the default DASHBOARDS_GERENCIALES
                ' stays in place and a dashboard opens without asking for a filter.
                If Not local_controlprocesamientocargareportes.myProcesoaEjecutar Is Nothing Then
                    p_procesoaEjecutar = local_controlprocesamientocargareportes.myProcesoaEjecutar
                End If

                ' The dashboard type is read on every run but is used only on the
                ' DASHBOARDS_GERENCIALES branch.
                p_tipoDashboardP360 = local_controlprocesamientocargareportes.UserControlSliderDashboardsP360.myTipoDashboard

                '/No necesita filtro de consulta y puede ejecutar sin solicitar filtro. Por tal razon no lo solicita
                If p_procesoaEjecutar = "DASHBOARDS_GERENCIALES" Then
                    '(1)Invocamos el Dashboard
                    If p_tipoDashboardP360 = "P360_DASHBOARD" Then
                        Dim frmlocal_DashboardsP360 As frmDashboardsP360 = New frmDashboardsP360
                        ' vg_URIDashboardaEjecutar tells the dashboard viewer which dashboard to
                        ' show. For P360_FORMULARIO the same variable is read as a form name. An
                        ' unrecognized type opens nothing.
                        frmlocal_DashboardsP360.Show(vg_URIDashboardaEjecutar)

                    ElseIf p_tipoDashboardP360 = "P360_DASHBOARD_DESIGNER" Then
                        Dim frmlocal_DashboardDesignerP360 As frmDashboardDesignerP360 = New frmDashboardDesignerP360
                        frmlocal_DashboardDesignerP360.Show()

                    ElseIf p_tipoDashboardP360 = "P360_REPORT" Then
                        Dim frmlocal_BIAnaliticoP360 As frmAnalyticBI = New frmAnalyticBI
                        frmlocal_BIAnaliticoP360.Show()

                    ElseIf p_tipoDashboardP360 = "P360_FORMULARIO" Then
                        ShowFormByName(vg_URIDashboardaEjecutar)

                    End If

                Else
                    '(2)Ejecuta carga de un cubo
                    tablaFiltroReportes = local_controlprocesamientocargareportes.ejecutaFiltroCubosInformacion()

                    ' Si la consulta no tiene un resultado, se cancela el proceso
                    If tablaFiltroReportes Is Nothing Then
                        ' A Nothing result from the filter control ends the run before the wait
                        ' form opens. Finally still stops the bar.
                        Exit Sub
                    End If

                    Dim listaMensajes As List(Of Module_AlertasMensajesSistema.alertasPharma360)
                    Dim unmensaje As Module_AlertasMensajesSistema.alertasPharma360

                    If Not tablaFiltroReportes Is Nothing Then
                        abrirP360WaitForm(My.Resources.mensaje_estructurandoCuboAnaliticoBI)
                        ' The comparison option and the grouping flag are read only once a filter
                        ' result exists, and they are passed unchanged to the chosen cube.
                        p_opcionComparacion = local_controlprocesamientocargareportes.myOpcionComparacion
                        p_agruparCuboGerencial = local_controlprocesamientocargareportes.myAgruparCuboGerencial

                        registraLogConeccionyAccion(vg_usuario, "Ejecución cubo o dashboard: " & p_procesoaEjecutar)

                        ' Maps the process name to its cube: sell-in sales, sell-out rotation,
                        ' plan, market (FACT_DDD), prescriptions, or the separate mix form. A name
                        ' matching no case fills nothing, but the finished message below is still
                        ' shown.
                        Select Case p_procesoaEjecutar
                            Case "FACT_VENTAS"
                                funcionHabilitaComponentesyLlena_CUBOVENTAS(tablaFiltroReportes, p_procesoaEjecutar, p_opcionComparacion, p_agruparCuboGerencial)

                            Case "FACT_ROTACION"
                                funcionHabilitaComponentesyLlena_CUBOROTACION(tablaFiltroReportes, p_procesoaEjecutar, p_opcionComparacion, p_agruparCuboGerencial)

                            Case "DATA_PLAN_VENTAROTACION"
                                Dim p_tipoPlanaConsultar As String = Nothing
                                p_tipoPlanaConsultar = local_controlprocesamientocargareportes.mytipoPlanaConsultar
                                ' The plan cube takes the plan type from the filter control in
                                ' place of the grouping flag.
                                funcionHabilitaComponentesyLlena_CUBOPLANVENTASYROTACION(tablaFiltroReportes, p_tipoPlanaConsultar, p_procesoaEjecutar, p_opcionComparacion)

                            Case "FACT_DDD"
                                funcionHabilitaComponentesyLlena_CUBOMERCADO(tablaFiltroReportes, p_procesoaEjecutar, p_opcionComparacion, p_agruparCuboGerencial)

                            Case "FACT_RX"
                                funcionHabilitaComponentesyLlena_CUBOPRESCRIPCIONES(tablaFiltroReportes, p_procesoaEjecutar, p_opcionComparacion, p_agruparCuboGerencial)

                            Case "PHARMA360_MIX"
                                Dim frmLocalPharma360Mix As frmPharma360Mix
                                frmLocalPharma360Mix = New frmPharma360Mix
                                frmLocalPharma360Mix.Show(tablaFiltroReportes, p_procesoaEjecutar, p_opcionComparacion, p_agruparCuboGerencial)
                        End Select
                    End If

                    'Despliega mensaje final que notifica la terminación del proceso
                    listaMensajes = New List(Of Module_AlertasMensajesSistema.alertasPharma360)
                    ' Shown after any cube branch, including the fillers' "no data" path. The
                    ' filler has already warned in that case, so the user sees both messages.
                    unmensaje = New Module_AlertasMensajesSistema.alertasPharma360("Proceso finalizado", "Proceso de consulta Cubo finalizado", My.Resources.configuracion_32)
                    listaMensajes.Add(unmensaje)
                    ' The message list is shown in the form's container through the alerts module.
                    Module_AlertasMensajesSistema.despliegaListadoAlertasenFormulario(Me.Container, listaMensajes)
                    listaMensajes = Nothing

                    tablaFiltroReportes = Nothing
                    cerrarP360WaitForm()

                End If

            End If


        Catch ex As Exception

            ' Errors from the fillers arrive wrapped with the process name. LeeExcepcion turns
            ' them into the detail text of the error alert.
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally
            IniciaoDetieneBarraProcesamientoP360("detiene")

            cerrarP360WaitForm()

        End Try
    End Sub
#End Region

#Region "Llena los reportes SELLIN(Ventas) o SELLOUT(Rotacion)"
    ''' <summary>
    ''' Fills the sell-in data through SP_GetFactSELLIN, passing the whole filter DataTable as the
    ''' query parameter. With rows, it enables and selects the historical sales tab, sets the period
    ''' labels, turns on BI mode for the pivot grid and best-fits cells and headers. With no rows,
    ''' it only warns and leaves the tabs as they were.
    ''' </summary>
    Private Sub funcionHabilitaComponentesyLlena_CUBOVENTAS(p_tablaFiltroReportes As DataTable, p_procesoaEjecutar As String, p_opcionComparacion As String, p_agruparCuboGerencial As Boolean)

        Try

            SP_GetFactSELLINTableAdapter.Fill(Me.DS_SP_GetFactSELLIN.SP_GetFactSELLIN, p_tablaFiltroReportes)

            If Me.DS_SP_GetFactSELLIN.SP_GetFactSELLIN.Rows.Count > 0 Then
                xtp_partHist_Ventas.PageEnabled = True
                tp_VentaRotacion_Historica.PageEnabled = True
                ' The outer tab is selected before the inner one, so the sales page is visible
                ' when the pivot is prepared.
                XtraTab_MenuPrincipal.SelectedTabPage = tp_VentaRotacion_Historica
                XtraTabControl_RotacionyVentas.SelectedTabPage = xtp_partHist_Ventas

                estableceEtiquetasPeriodosCubos(p_procesoaEjecutar, p_opcionComparacion, p_agruparCuboGerencial)
                HabilitaModoCuboInformacionBI(PivotGridControl_VentasFACT)

                ApplyBestFitToDataCells(PivotGridControl_VentasFACT)
                ApplyBestFitToColumnHeaders(PivotGridControl_VentasFACT)
                ' The parameter is ByVal, so this clears only the local reference; the caller's
                ' table is set to Nothing separately.
                p_tablaFiltroReportes = Nothing

            Else
                despliegaAlertaP360(Me, My.Resources.mensaje_alertaEjecucionProceso, My.Resources.mensaje_ConsultaNoTrajoDatos, String.Empty, My.Resources.warning_icon32)
            End If

        Catch ex As Exception
            ' Any failure is rethrown with the process name added, for example "...-FACT_VENTAS",
            ' and the original exception kept as InnerException. The launcher's Catch then reports
            ' it once.
            Throw New Exception(My.Resources.mensaje_alertaEjecucionProceso & "-" & p_procesoaEjecutar, ex)
        End Try


    End Sub

    ''' <summary>
    ''' Mirrors the sell-in filler for rotation (sell-out). It uses SP_GetFactSELLOUT, the
    ''' xtp_partHist_rot page and PivotGridControl_RotacionFACT, and behaves the same on empty
    ''' results and errors.
    ''' </summary>
    Private Sub funcionHabilitaComponentesyLlena_CUBOROTACION(p_tablaFiltroReportes As DataTable, p_procesoaEjecutar As String, p_opcionComparacion As String, p_agruparCuboGerencial As Boolean)

        Try
            SP_GetFactSELLOUTTableAdapter.Fill(Me.DS_SP_GetFactSELLOUT.SP_GetFactSELLOUT, p_tablaFiltroReportes)

            If Me.DS_SP_GetFactSELLOUT.SP_GetFactSELLOUT.Rows.Count > 0 Then
                xtp_partHist_rot.PageEnabled = True
                tp_VentaRotacion_Historica.PageEnabled = True
                XtraTab_MenuPrincipal.SelectedTabPage = tp_VentaRotacion_Historica
                XtraTabControl_RotacionyVentas.SelectedTabPage = xtp_partHist_rot

                ' The labels come from the process name, comparison option and grouping flag, so
                ' one period-label routine serves both sales and rotation.
                estableceEtiquetasPeriodosCubos(p_procesoaEjecutar, p_opcionComparacion, p_agruparCuboGerencial)
                HabilitaModoCuboInformacionBI(PivotGridControl_RotacionFACT)

                ApplyBestFitToDataCells(PivotGridControl_RotacionFACT)
                ApplyBestFitToColumnHeaders(PivotGridControl_RotacionFACT)
                p_tablaFiltroReportes = Nothing

            Else
                despliegaAlertaP360(Me, My.Resources.mensaje_alertaEjecucionProceso, My.Resources.mensaje_ConsultaNoTrajoDatos, String.Empty, My.Resources.warning_icon32)
            End If

        Catch ex As Exception
            Throw New Exception(My.Resources.mensaje_alertaEjecucionProceso & "-" & p_procesoaEjecutar, ex)
        End Try

    End Sub

#End Region

#End Region

End Class
