' Runs the main form's startup and a set of permission-gated data actions. Load sizes the form,
' closes the login and wait forms, applies the skin, checks the platform version and licence days,
' and may close the form at either check. It then fills the lookup datasets and finally toggles
' menu options and the MSU pivot fields. The button handlers share one pattern: check the
' "OperadorGeneralSistemaFunc" permission, open the wait form, fill or update through table
' adapters, and close the wait form on the normal path, in each Catch and again in Finally. SQL
' errors are reported by number, message and procedure; other errors go through LeeExcepcion.
Imports System.Data.SqlClient
Imports Seguridad

Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Ten pivot fields, plan, sales, compliance and growth in MSU/MUSD plus the unit variants,
    ''' follow the single global flag vg_aplica_funcionalidad_msu, so all appear or hide together.
    ''' Load calls this last, after habilitaDeshabilitaOpcionesP360. A new MSU field must be added
    ''' here or it stays visible when the flag is False.
    ''' </summary>
    Private Sub habilitaDeshabilitaOpcionesP360ModulosContratados()


        Try
            fieldFactVentas_PLAN_MSU.Visible = vg_aplica_funcionalidad_msu
            fieldFactVentas_VENTA_MSU.Visible = vg_aplica_funcionalidad_msu
            fieldFactVentas_PLAN_ANT_MSU.Visible = vg_aplica_funcionalidad_msu
            fieldFactVentas_VENTA_ANT_MSU.Visible = vg_aplica_funcionalidad_msu
            Calc_fieldFactVentas_CUMPLIMIENTO_MUSD.Visible = vg_aplica_funcionalidad_msu
            Calc_fieldFactVentas_CUMPLIMIENTO_ANT_MUSD.Visible = vg_aplica_funcionalidad_msu
            Calc_fieldFactVentas_CRECIMIENTO_MSU.Visible = vg_aplica_funcionalidad_msu

            fieldFactVentas_PlanUnidades_MSU.Visible = vg_aplica_funcionalidad_msu
            fieldFactVentas_VentaUnidades_MSU.Visible = vg_aplica_funcionalidad_msu
            Calc_fieldFactVentas_CUMPLIMIENTOUNIDADES_MSU.Visible = vg_aplica_funcionalidad_msu


        Catch ex As Exception
            ' Unlike the other handlers in this file, the alert's owner is Me.Container rather
            ' than Me.
            despliegaAlertaP360(Me.Container, My.Resources.mensaje_errorEjecucionProceso, "Error en la habilitación y deshabilitación de las opciones por empresa", String.Empty, My.Resources.error_icon32)
        End Try

    End Sub

    ''' <summary>
    ''' Size and position come from the primary screen's working area, which excludes the taskbar,
    ''' not from the screen the form opens on. Load calls this before any data work.
    ''' </summary>
    Private Sub SetMainFormSize()


        Dim screenWidth As Integer = Screen.PrimaryScreen.WorkingArea.Width
        Dim screenHeight As Integer = Screen.PrimaryScreen.WorkingArea.Height

        ' The form's sides are Integers, so the Double results are rounded on assignment. With a
        ' 1920x1040 working area the form is 1824x936. It is then placed (1920-1824)\2 = 48 from
        ' the working area's left edge and (1040-936)\2 = 52 from its top edge.
        Me.Width = screenWidth * 0.95 ' 95% del ancho de la pantalla
        Me.Height = screenHeight * 0.9 ' 90% de la altura de la pantalla

        ' Adding WorkingArea.Left and Top keeps the centering right when the working area does not
        ' start at zero. For example, with a taskbar on the left and a working area Left of 60,
        ' the form's Left becomes 60 + 48 = 108.
        Me.Left = Screen.PrimaryScreen.WorkingArea.Left + (screenWidth - Me.Width) \ 2
        Me.Top = Screen.PrimaryScreen.WorkingArea.Top + (screenHeight - Me.Height) \ 2


    End Sub

    ''' <summary>
    ''' This fires before the focused child control sees the key only because Load sets KeyPreview
    ''' to True. Only Ctrl+F5 is intercepted; every other key passes through untouched.
    ''' </summary>
    Private Sub frmMain_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.Control AndAlso e.KeyCode = Keys.F5 Then
            ' Llamar a tu rutina
            e.Handled = True
            ' Handled alone would still let the KeyPress reach the focused control.
            ' SuppressKeyPress stops that, so the shortcut has no side effect in a grid or editor.
            e.SuppressKeyPress = True ' evita que el sistema lo procese
            DescargarPlantillaPharma360()
        End If

    End Sub

    ''' <summary>
    ''' The order matters. The login and wait forms are closed and the skin is set before a new wait
    ''' form opens for the version and licence checks. Either check can close the form and exit
    ''' early, and Finally still closes the wait form on that path.
    ''' </summary>
    Private Sub frmPharma360_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Required for frmMain_KeyDown to receive Ctrl+F5 while a child control has focus.
        Me.KeyPreview = True
        SetMainFormSize()



        Dim diasVigencialicencia As Integer = 0
        ' The only capital X in this template is the placeholder replaced by the day count below.
        ' Any other capital X added to the text would also be replaced.
        Dim mensajeAlertaVigenciaLicencia As String = "Información importante. la licencia de la plataforma P360ª está vigente tan solo X días adicionales."

        Try

            'cierra el formulario de login
            IniciaoDetieneBarraProcesamientoP360("detiene")
            ' Closes the login form's default instance once the main form has taken over.
            frmLogin.Close()
            'cerramos el proceso de conectar con la base de datos.
            cerrarP360WaitForm()

            'Muestra la información de login.
            toolBarLoginInformation()


            'Se establece el nuevo look  and feel que el tema que se cargó dinamicamente:
            DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(vg_plantillaLookAndFeelVigenteP360)


            'redimensionar formularios Control box -
            oRedimensionarP360.FindAllControls(Me)

            ' Mono vacía en InitializeComponent el DataMember de estas fuentes, encadenadas a una fuente aún sin
            ' enlazar allí; puesto de nuevo, las búsquedas ATC de las presentaciones RX y DDD listan las clases ATC.
            VCLASIFICACIONATCBindingSource1.DataMember = "V_CLASIFICACION_ATC"
            VCLASIFICACIONATCBindingSource2.DataMember = "V_CLASIFICACION_ATC"

            ' This wait form stays open through the checks and the table fills. It is closed by
            ' the Catch blocks or by Finally.
            abrirP360WaitForm(My.Resources.mensaje_conectandoP360)

            'Valida si la versión de la plataforma P360 está desactualizada.
            If Not validaVersionActualizadaPharma360() Then
                ' Calling Close inside Load and then Exit Sub skips every fill. Finally still
                ' runs, so the wait form does not stay on screen.
                despliegaAlertaP360(Me, My.Resources.mensaje_errorEjecucionProceso, My.Resources.mensaje_versionPharma360Desactualizada, String.Empty, My.Resources.warning_icon32)
                Me.Close()
                Exit Sub
            End If


            'Valida la vigencia del laboratorio_implementación.
            diasVigencialicencia = validaDiasVigencialicenciaP360(Me, vg_laboratorio_implementacion)



            'Finalmente despliego los mensajes de alerta en caso de que la fecha de finalización de la licencia P360 (días de vigencia) esté próximo a vencerse.
            mensajeAlertaVigenciaLicencia = mensajeAlertaVigenciaLicencia.Replace("X", diasVigencialicencia.ToString)
            Me.lblAlertaLicenciaP360.Text = mensajeAlertaVigenciaLicencia
            ' The day count falls into bands. 21 to 30 gives a light cyan label, 11 to 20 light
            ' orange, and 1 to 10 dark red with light text. Each band logs the message and shows
            ' an alert. For example, 25 days gives "...tan solo 25 días adicionales." on cyan.
            ' Above 30 the label text is set, but its visibility is not changed here.
            If diasVigencialicencia <= 30 And diasVigencialicencia > 20 Then


                Me.lblAlertaLicenciaP360.BackColor = System.Drawing.Color.FromArgb(192, 255, 255)
                Me.lblAlertaLicenciaP360.ForeColor = System.Drawing.Color.FromArgb(32, 31, 53)

                Me.lblAlertaLicenciaP360.Visible = True

                registraLogConeccionyAccion(vg_usuario, "PS:Licenciamiento: Alerta de vigencia de licencia: " & mensajeAlertaVigenciaLicencia & System.Reflection.MethodBase.GetCurrentMethod().Name)
                despliegaAlertaP360yMessageBox(Me, "Información licencia plataforma P360ª", mensajeAlertaVigenciaLicencia, String.Empty, "LICENCIA")

            ElseIf diasVigencialicencia <= 20 And diasVigencialicencia > 10 Then

                Me.lblAlertaLicenciaP360.BackColor = System.Drawing.Color.FromArgb(255, 224, 192)
                Me.lblAlertaLicenciaP360.ForeColor = System.Drawing.Color.FromArgb(32, 31, 53)

                Me.lblAlertaLicenciaP360.Visible = True

                registraLogConeccionyAccion(vg_usuario, "PS:Licenciamiento: Alerta de vigencia de licencia: " & mensajeAlertaVigenciaLicencia & System.Reflection.MethodBase.GetCurrentMethod().Name)
                despliegaAlertaP360yMessageBox(Me, "Información licencia plataforma P360ª", mensajeAlertaVigenciaLicencia, String.Empty, "LICENCIA")

            ElseIf diasVigencialicencia <= 10 And diasVigencialicencia > 0 Then

                Me.lblAlertaLicenciaP360.BackColor = System.Drawing.Color.FromArgb(192, 0, 0)
                Me.lblAlertaLicenciaP360.ForeColor = System.Drawing.Color.FromArgb(192, 255, 255)

                Me.lblAlertaLicenciaP360.Visible = True

                registraLogConeccionyAccion(vg_usuario, "PS:Licenciamiento: Alerta de vigencia de licencia: " & mensajeAlertaVigenciaLicencia & System.Reflection.MethodBase.GetCurrentMethod().Name)
                despliegaAlertaP360yMessageBox(Me, "Información licencia plataforma P360ª", mensajeAlertaVigenciaLicencia, String.Empty, "LICENCIA")

            ElseIf diasVigencialicencia <= 0 Then

                ' At zero or fewer days the day-count text is dropped for a generic failure
                ' message, the label is not shown, and the form closes before any data loads.
                mensajeAlertaVigenciaLicencia = "Validación de licencia P360ª fallido."
                registraLogConeccionyAccion(vg_usuario, "PS:Licenciamiento: Alerta FIN vigencia de licencia: " & mensajeAlertaVigenciaLicencia & System.Reflection.MethodBase.GetCurrentMethod().Name)
                despliegaAlertaP360yMessageBox(Me, "Información licencia plataforma P360ª", mensajeAlertaVigenciaLicencia, String.Empty, "LICENCIA")
                Me.Close()

                Exit Sub

            End If

            ' The title joins the resource title, the implementation laboratory and the
            ' environment text that getAmbienteP360 returns for the current connection.
            Me.Text = My.Resources.recurso_titulo_GeneralAplicacion & vg_laboratorio_implementacion & getAmbienteP360(vg_ambiente_produccion_conectar)


            'carga el negocio en tablas.
            V_NEGOCIOTableAdapter.Fill(Me.DS_V_NEGOCIO.V_NEGOCIO)
            V_P360_MODULESTableAdapter.Fill(Me.DS_V_P360_MODULES.V_P360_MODULES)

            'carga las líneas en tablas.
            T_LINEASTableAdapter1.Fill(Me.DS_lineas_ADM.T_LINEAS)

            'carga la información Poblacion.
            T_POBLACIONTableAdapter1.Fill(Me.DS_Regiones.T_POBLACION)

            'tabla maestra de TABLA maestra.
            T_TABLA_PAGOSTableAdapter.Fill(Me.DS_t_tabla_pagos.T_TABLA_PAGOS)
            'tabla distribuidores

            T_distribuidoresTableAdapter.Fill(Me.DS_Distribuidores.t_distribuidores)

            ' These lookup tables are filled without parameters, so each loads its full source at
            ' startup.
            V_INTERFASE_POBLACIONTableAdapter1.Fill(Me.PoblacionDataSet.V_INTERFASE_POBLACION)

            ' se agrega filtro en tabla de ejecuciones R7 y L17.
            T_EJECUCIONES_RXTableAdapter.Fill(Me.DS_T_EJECUCIONES_RX.T_EJECUCIONES_RX)
            ' The RX and DDD execution tables and the rotation dates load together because the
            ' filter on R7 and L17 executions is applied to them.
            T_EJECUCIONES_DDDTableAdapter.Fill(Me.DS_T_EJECUCIONES_DDD.T_EJECUCIONES_DDD)
            ROTACION_FACTableAdapter.Fill(Me.DS_fechasDistintas_ROTACION_FACT.VENTAS_FAC)

            'tabla de fechas para fuerza de ventas facturada.
            V_FECHAS_DIARIOVENTASTableAdapter.Fill(Me.DS_V_FECHAS_DIARIOVENTAS.V_FECHAS_DIARIOVENTAS)
            'Llena la tabla de detalle de panel de la fuerza de ventas (clientexcolab).
            V_PanelFuerzaVentasTableAdapter.Fill(Me.DS_V_PanelFuerzaVentas.V_PanelFuerzaVentas)

            'Llena la tabla ingresos items traking.
            V_ITEMSTableAdapter.Fill(Me.DS_V_ITEMS.V_ITEMS)

            T_TIPOCOLABORADORTableAdapter.Fill(Me.DS_T_TIPOCOLABORADOR.T_TIPOCOLABORADOR)

            'Lella tabla de productos para el modelo de presupuesto distribuidores , vademecum y cambios S/N$ vs MUSD
            V_TABLA_PAGOSTableAdapter.Fill(Me.DS_V_TABLA_PAGOS.V_TABLA_PAGOS)

            'Llena parametros para distribucion de presupuesto.
            Me.T_PARAMETROSTableAdapter1.Fill(Me.DS_distrito.T_PARAMETROS)

            'cargar Tabla funcsiones.
            T_FUNCIONTableAdapter.Fill(Me.DS_funcion.T_FUNCION)


            ' Llena la version de FORECAST  CORTE AUDITORIA MERCADO.
            V_INTERFASE_COLABORADORTableAdapter.Fill(Me.DS_V_INTERFASE_COLABORADOR.V_INTERFASE_COLABORADOR)
            ' The forecasting version selector is filled from the FACT_DDD business process, and
            ' the visualize button starts disabled at load.
            LLenaSelector_WinComboBox_FechaAnioMes_DesdeProcesoNegocio(Me.cmbVersion_ForecastingCorteAuditoriaMercado, "FACT_DDD")
            Me.btnVisualiza.Enabled = False

            'Validación de la habilitación de las opciones.
            habilitaDeshabilitaOpcionesP360()


            'Valida la habilitación y deshabilitación de las opciones del ribbon de master de productos según el feature asoaciado a la empresa
            habilitaDeshabilitaOpcionesP360ModulosContratados()


        Catch seqlEx As SqlException

            ' The wait form is closed before the SQL alert so the alert is not covered. The error
            ' is shown without being rethrown, so Load ends normally with partial data.
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, seqlEx.Number, seqlEx.Message, seqlEx.Procedure)

        Catch Excdp As Exception

            'detiene la barra de herramientas
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(Excdp), String.Empty, "Error")

            ' On a general error, pending edits in the medical valuations dataset are discarded.
            ' That dataset is the one SimpleButton1_Click writes back.
            Me.DS_valoracionesmedicasxColaborador.RejectChanges()

        Finally
            'detiene la barra de herramientas
            cerrarP360WaitForm()
        End Try
    End Sub


    ''' <summary>
    ''' Has no Handles clause, so it runs only when attached with AddHandler. When allowed, it
    ''' reloads the summarised prescriptions table.
    ''' </summary>
    Private Sub CheckButton1_CheckedChanged_2(sender As Object, e As EventArgs)

        Try


            ' Every handler here gates on the same permission name. Changing it requires changing
            ' each handler.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then

                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                ' The form is focused after the wait form opens so the main window stays active
                ' behind it.
                Me.Focus()


                'llenar la información resumida de prescripciones.

                Me.V_APP_PRESCRIPCIONES_RESUMIDOTableAdapter.Fill(Me.DS_prescr_resumenPagos.V_APP_PRESCRIPCIONES_RESUMIDO)

                'detiene la barra de herramientas
                cerrarP360WaitForm()

            Else
                ' The denial title and text go through RetrieveSecurity.DataLayer.GetString, the
                ' same lookup every denied action in this file uses.
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If


        Catch ops As Exception

            'detiene la barra de herramientas
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ops), String.Empty, "Error")


        Finally
            'detiene la barra de herramientas
            cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Fills the USUARIO cell of each new grid row with the current user. The grid must have a
    ''' column named USUARIO, or the Cells lookup throws. There is no Handles clause.
    ''' </summary>
    Private Sub T_COLABORADORDataGridView_DefaultValuesNeeded(sender As Object, e As DataGridViewRowEventArgs)


        With e.Row
            .Cells("USUARIO").Value = vg_usuario
        End With

    End Sub

    Private Sub btnBricksxrep_Click(sender As Object, e As EventArgs) Handles btnBricksxrep.Click
        Try

            ' Here the wait form opens before the permission check, so it also flashes when access
            ' is denied. It is closed right after either branch.
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                ' Show is non-modal, so the handler closes the wait form and returns while the
                ' brick form stays open.
                frmColaboradoresxBrickxSegmento.Show()
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If

            'detiene la barra de herramientas
            cerrarP360WaitForm()

        Catch ex As Exception

            'detiene la barra de herramientas
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally
            'detiene la barra de herramientas
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' When allowed, Update writes the inserted, modified and deleted rows of
    ''' T_VALORACIONES_MEDICAS back to the database. The action is then logged under this method's
    ''' name and a saved alert is shown.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        Try

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then

                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()


                Me.T_VALORACIONES_MEDICASTableAdapter.Update(Me.DS_valoracionesmedicasxColaborador.T_VALORACIONES_MEDICAS)

                registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodBase.GetCurrentMethod().Name)

                despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)


                'detiene la barra de herramientas
                cerrarP360WaitForm()

            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If

        Catch Seqlex As SqlException

            cerrarP360WaitForm()
            ' SQL failures during the save are reported by number, message and procedure, and the
            ' dataset keeps its pending changes.
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, Seqlex.Number, Seqlex.Message, Seqlex.Procedure)

        Catch ex As Exception
            'detiene la barra de herramientas
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")



        Finally
            'detiene la barra de herramientas
            cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub btnGrabarDistribucion_Click(sender As Object, e As EventArgs) Handles btnGrabarSP_DistribuirPresupuesto.Click

        Try
            ' Both the base version and the target years must be chosen; if either is empty
            ' nothing is saved. The audit log entry at the next step is written before the
            ' permission check, so it is recorded even when access is denied.
            If String.IsNullOrEmpty(cmb_versionPLANBaseSP_DistribuirPresupuesto.Text) Or String.IsNullOrEmpty(ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto.Text) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_seleccionarDatosEjecucionProceso, "Seleccione los datos 'Histórico base para generar presupuesto' y 'Generar presupuesto para año', para proseguir", String.Empty, "Alerta")
            Else
                registraLogConeccionyAccion(vg_usuario, "Proceso Distribución Porcentual de Presupuesto")

                If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then

                    abrirP360WaitForm("Procesando Distribución Porcentual Participación ...")
                    Me.Focus()

                    ' Update must come first so the grid edits are stored. Both tables are then
                    ' refilled for vg_plan_anio_generado and vg_plan_version. The combo texts only
                    ' gate the action; the query parameters come from those globals.
                    Me.T_porcentajes_distribucion_region_ciudadTableAdapter.Update(Me.DS_T_porcentajes_distribucion_region_ciudad)
                    Me.T_porcentajes_distribucion_region_ciudadTableAdapter.Fill(Me.DS_T_porcentajes_distribucion_region_ciudad.T_porcentajes_distribucion_region_ciudad, vg_plan_anio_generado, vg_plan_version)
                    Me.V_porcentajes_distribucionTableAdapter.Fill(Me.DS_V_porcentajes_distribucion.V_porcentajes_distribucion, vg_plan_anio_generado, vg_plan_version)

                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodBase.GetCurrentMethod().Name)

                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)

                    'detiene la barra de herramientas
                    cerrarP360WaitForm()

                    ' The wait form is closed before this confirmation so it does not hide the
                    ' message box.
                    despliegaAlertaP360yMessageBox(Me, "Distribucion Porcentual Incentivos.", "Se ejecutó Correctamente la Distribucion Porcentual Participacion Incentivos, para ver los resultados ejecutar el reporte 'Resultados de la Distribución'.", String.Empty, "Informacion")

                Else
                    despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

                End If

            End If

        Catch Seqlex As SqlException

            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, Seqlex.Number, Seqlex.Message, Seqlex.Procedure)

        Catch ex As Exception
            'detiene la barra de herramientas
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally
            'detiene la barra de herramientas
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the save handler, the permission is checked before the selection check. This handler
    ''' refills both distribution tables without calling Update, so unsaved grid edits are not
    ''' written.
    ''' </summary>
    Private Sub btnRefrescar_Click(sender As Object, e As EventArgs) Handles btnRefrescaPlantillaDistribucion.Click

        Try

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then

                If String.IsNullOrEmpty(cmb_versionPLANBaseSP_DistribuirPresupuesto.Text) Or String.IsNullOrEmpty(ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto.Text) Then
                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_seleccionarDatosEjecucionProceso, "Seleccione los datos 'Histórico base para generar presupuesto' y 'Generar presupuesto para año', para proseguir", String.Empty, "Alerta")
                Else

                    abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                    Me.Focus()


                    ' Uses the same year and version globals as the save, so the template and the
                    ' results stay in step.
                    Me.T_porcentajes_distribucion_region_ciudadTableAdapter.Fill(Me.DS_T_porcentajes_distribucion_region_ciudad.T_porcentajes_distribucion_region_ciudad, vg_plan_anio_generado, vg_plan_version)
                    Me.V_porcentajes_distribucionTableAdapter.Fill(Me.DS_V_porcentajes_distribucion.V_porcentajes_distribucion, vg_plan_anio_generado, vg_plan_version)


                    'detiene la barra de herramientas
                    cerrarP360WaitForm()

                End If
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If

        Catch ex As Exception
            'detiene la barra de herramientas
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")


        Finally
            'detiene la barra de herramientas
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes only the distribution results view. The editable percentage table is left as it
    ''' is.
    ''' </summary>
    Private Sub btnRefrescaResultadosDistribucion_Click(sender As Object, e As EventArgs) Handles btnRefrescaResultadosDistribucion.Click

        Try

            ' The same selection check as the save and template refresh runs before the permission
            ' check here.
            If String.IsNullOrEmpty(cmb_versionPLANBaseSP_DistribuirPresupuesto.Text) Or String.IsNullOrEmpty(ChkcmbBoxEdit_AniosDestinoSP_DistribuirPresupuesto.Text) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_seleccionarDatosEjecucionProceso, "Seleccione los datos 'Histórico base para generar presupuesto' y 'Generar presupuesto para año', para proseguir", String.Empty, "Alerta")
            Else

                If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then

                    abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                    Me.Focus()

                    Me.V_porcentajes_distribucionTableAdapter.Fill(Me.DS_V_porcentajes_distribucion.V_porcentajes_distribucion, vg_plan_anio_generado, vg_plan_version)

                    'detiene la barra de herramientas
                    cerrarP360WaitForm()

                Else
                    despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

                End If
            End If

        Catch ex As Exception
            'detiene la barra de herramientas
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally
            'detiene la barra de herramientas
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Has no Handles clause. When allowed, it fills the sell-out competitive segments version
    ''' selector with the full dates found in ddd.T_SEGMENTOSXCOLABORADOR.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs)

        Try

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then

                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()

                ' The wait form covers this query because the selector is loaded straight from the
                ' database object.
                LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(Me.cmbVersionSegmentosCompetitivosFuerzaVentas_SellOut, "ddd.T_SEGMENTOSXCOLABORADOR")

                'detiene la barra de herramientas
                cerrarP360WaitForm()

            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If


        Catch ex As Exception
            'detiene la barra de herramientas
            cerrarP360WaitForm()
            ' CAPTURAMOS EL ERROR
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")


        Finally
            'detiene la barra de herramientas
            cerrarP360WaitForm()
        End Try

    End Sub
End Class
