' Runs the analytics report panel's events: refreshing data, gating navigation items by
' permission, launching Crystal reports and filtering collaborators by type. The refresh button
' and the check buttons reload the bound data sets through table adapters. Each report link stores
' the report name, description and e-mail subject and body in shared fields, then hands them to
' preparaVariablesEjecucionReporte. Most handlers follow one error pattern: a
' BusinessP360Exception is logged and shown, while any other exception is wrapped with a fixed
' message and rethrown. The wait form is closed in Finally on every path.
Imports DevExpress.Data.DataClasificationEntries
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraCharts.Wizard.DataProviders
Imports DevExpress.XtraGauges.Core.Model
Imports Pharma360.Module_CapaAccesoDatos
Imports Pharma360.Module_rutinasGlobalesPharma360
Imports Pharma360.Module_VariablesGlobalesP360

Partial Public Class UserControlAnaliticsBIP360
    Inherits DevExpress.XtraEditors.XtraUserControl


#Region "Variables"

#End Region

#Region "botones refres y cerrar información"

    Private Sub ButtonRefresh_Click(sender As Object, e As EventArgs) Handles ButtonRefresh.Click

        Try
            preparaInformacion("TODOS")
        Catch oBusinessException As BusinessP360Exception
            Dim v_mensaje_error As String = oBusinessException.errorP360Mensaje
            ' The method name is appended directly to the message with no separator, so the log
            ' line ends with "ButtonRefresh_Click" joined to the error text.
            Module_CapaAccesoDatos.registraLogConeccionyAccion(vg_usuario, v_mensaje_error & System.Reflection.MethodBase.GetCurrentMethod().Name) 'registrar excepción
            'acciones en retorno de excepcion bloqeo
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, oBusinessException.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            Dim v_mensaje_Agregado As String = vbCrLf & "Error general proceso de generación de reportes." & vbCrLf

            Throw New Exception(v_mensaje_Agregado, ex)
        Finally
            ' Runs on every path, including the rethrow. preparaInformacion has already made the
            ' same call in its own Finally by the time control gets here.
            cerrarP360WaitForm()
        End Try


    End Sub

#End Region
#Region "preparar informacion formulario"


    Private Sub preparaInformacion(p_tipoColaborador As String)

        ' Starts at 1 but is read only in the two typed branches, each of which sets it first.
        Dim v_tipo1 As Integer = 1
        Try

            If p_tipoColaborador.ToUpper.Equals("TODOS") Then
                V_INTERFASE_COLABORADORTableAdapter.Fill(Me.DS_V_INTERFASE_COLABORADOR.V_INTERFASE_COLABORADOR)
            ElseIf p_tipoColaborador.ToUpper.Equals("COLABORADORES") Then
                v_tipo1 = 1
                ' FillByTipo is given a Nullable(Of Integer) built from the type code. The codes
                ' match the check buttons: 1 here, 2 for supervisors.
                V_INTERFASE_COLABORADORTableAdapter.FillByTipo(Me.DS_V_INTERFASE_COLABORADOR.V_INTERFASE_COLABORADOR, New Integer?(v_tipo1))
            ElseIf p_tipoColaborador.ToUpper.Equals("SUPERVISORES") Then
                v_tipo1 = 2
                V_INTERFASE_COLABORADORTableAdapter.FillByTipo(Me.DS_V_INTERFASE_COLABORADOR.V_INTERFASE_COLABORADOR, New Integer?(v_tipo1))
            End If
            ' The remaining fills run for every filter value, in this order. A failure in any one
            ' of them skips those after it and the combo refill.
            Me.V_APP_CAMPANAS_PANELMEDICOTableAdapter.Fill(Me.DS_V_APP_CAMPANAS_PANELMEDICO.V_APP_CAMPANAS_PANELMEDICO)

            ' The region data set's table is named V_INTERFASE_POBLACION, and this adapter fills
            ' that table.
            Me.V_INTERFASE_REGIONTableAdapter.Fill(Me.DS_V_INTERFASE_REGION.V_INTERFASE_POBLACION)

            Me.V_LINEASTableAdapter.Fill(Me.DS_V_LINEAS.V_LINEAS)


            ' The version combo is filled last, after all the tables have loaded successfully.
            LLenaSelector_WinComboBox_VersionFicheroMedico(cmbVersionFicheroMedico_RX)
        Catch oBusinessException As BusinessP360Exception
            Dim v_mensaje_error As String = oBusinessException.errorP360Mensaje
            Module_CapaAccesoDatos.registraLogConeccionyAccion(vg_usuario, v_mensaje_error & System.Reflection.MethodBase.GetCurrentMethod().Name) 'registrar excepción
            'acciones en retorno de excepcion bloqeo
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, oBusinessException.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            Dim v_mensaje_Agregado As String = vbCrLf & "Error general proceso de generación de reportes." & vbCrLf

            Throw New Exception(v_mensaje_Agregado, ex)
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

#End Region

#Region "habilita accesos a informes"


    ''' <summary>
    ''' Sets Enabled on each report navigation item from a permission check. These items are enabled
    ''' or disabled here only, not hidden. Errors are shown in a message box and not rethrown, so
    ''' the caller always continues after this method.
    ''' </summary>
    Private Sub habilitaAccesosaReportes()
        Try
                ' The permission key is each item's own Name, so renaming a nav item in the
                ' designer changes which permission controls it. A failing check ends the Try
                ' early and the Catch reports it, so items after that point keep whatever
                ' Enabled state they already had.
                NavBar_Item_ReporteGerencialVentasRotacion.Enabled = oRetrieveSecurity.CheckSecurityPermission2(NavBar_Item_ReporteGerencialVentasRotacion.Name)
                NavBar_Item_ReporteEstrategico_Estrategico1.Enabled = oRetrieveSecurity.CheckSecurityPermission2(NavBar_Item_ReporteEstrategico_Estrategico1.Name)
            NavBar_Item_ReporteEstrategico_DashBoardExcel1.Enabled = oRetrieveSecurity.CheckSecurityPermission2(NavBar_Item_ReporteEstrategico_DashBoardExcel1.Name)
            NavBar_Item_ReporteCyritia_Cyritia1.Enabled = oRetrieveSecurity.CheckSecurityPermission2(NavBar_Item_ReporteCyritia_Cyritia1.Name)
            NavBar_Item_ReporteCyritia_Cyritia2.Enabled = oRetrieveSecurity.CheckSecurityPermission2(NavBar_Item_ReporteCyritia_Cyritia2.Name)
            NavBar_Item_ReporteCyritia_Cyritia3.Enabled = oRetrieveSecurity.CheckSecurityPermission2(NavBar_Item_ReporteCyritia_Cyritia3.Name)
            NavBar_Item_ReporteFFVV_Integral.Enabled = oRetrieveSecurity.CheckSecurityPermission2(NavBar_Item_ReporteFFVV_Integral.Name)
            NavBar_Item_ReporteFFVV_Integral_sinDDD.Enabled = oRetrieveSecurity.CheckSecurityPermission2(NavBar_Item_ReporteFFVV_Integral_sinDDD.Name)
            NavBar_Item_ReporteProductividadFFVV.Enabled = oRetrieveSecurity.CheckSecurityPermission2(NavBar_Item_ReporteProductividadFFVV.Name)
            NavBar_Item_ReporteConfiguracionParametrosIncentivos_Modelo1.Enabled = oRetrieveSecurity.CheckSecurityPermission2(NavBar_Item_ReporteConfiguracionParametrosIncentivos_Modelo1.Name)

            NavBar_Item_ReporteResultadosSegmentos_Modelo1.Enabled = oRetrieveSecurity.CheckSecurityPermission2(NavBar_Item_ReporteResultadosSegmentos_Modelo1.Name)
            NavBar_Item_ReporteResultadosIncentivos_Modelo1.Enabled = oRetrieveSecurity.CheckSecurityPermission2(NavBar_Item_ReporteResultadosIncentivos_Modelo1.Name)
            NavBar_Item_ReporteResultadosIncentivos_Modelo2.Enabled = oRetrieveSecurity.CheckSecurityPermission2(NavBar_Item_ReporteResultadosIncentivos_Modelo2.Name)
            NavBar_Item_ReporteFFVVComisionesColaboradores_Modelo3.Enabled = oRetrieveSecurity.CheckSecurityPermission2(NavBar_Item_ReporteFFVVComisionesColaboradores_Modelo3.Name)
            NavBar_Item_ReporteFFVVComisionesConsolidadoRanking_Modelo3.Enabled = oRetrieveSecurity.CheckSecurityPermission2(NavBar_Item_ReporteFFVVComisionesConsolidadoRanking_Modelo3.Name)
            NavBar_Item_ReporteFFVVComisionesVentas_Modelo3.Enabled = oRetrieveSecurity.CheckSecurityPermission2(NavBar_Item_ReporteFFVVComisionesVentas_Modelo3.Name)
            NavBar_Item_ReporteFFVVComisionesPrescripciones_Modelo3.Enabled = oRetrieveSecurity.CheckSecurityPermission2(NavBar_Item_ReporteFFVVComisionesPrescripciones_Modelo3.Name)


        Catch ex As Exception
            ' LeeExcepcion turns the exception into the text shown. No log entry is written on
            ' this path, unlike the business-exception handlers.
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            ' Placed in Finally so the B2B items always follow vg_aplica_funcionalidad_msu, even
            ' when a permission check fails earlier. When the flag is False, the generation item
            ' is both disabled and hidden, and the info item is hidden.
            NavBar_Item_GeneracionInformacionB2B.Enabled = vg_aplica_funcionalidad_msu
            NavBar_Item_GeneracionInformacionB2B.Visible = vg_aplica_funcionalidad_msu
            NavBar_Item_InfoB2B.Visible = vg_aplica_funcionalidad_msu
        End Try
    End Sub
#End Region

#Region "reportes crystal estrategicos"

    ''' <summary>
    ''' Assigns the four shared report fields and the label before the permission check, so a denied
    ''' user still sees the label and fields change. The check uses the fixed key
    ''' "OperadorGeneralSistemaFunc" rather than the item's Name, unlike habilitaAccesosaReportes.
    ''' On success the report is launched as type "Crystal" with the
    ''' preview_mailresultadosincentivos resource.
    ''' </summary>
    Private Sub NavBar_Item_ReporteGeneralVisitaxCaras_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_Item_ReporteGeneralVisitaxCaras.LinkClicked
        Try
            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_VisitaCaras_nombre
            vg_subjectEmail = My.Resources.recurso_reporte_VisitaCaras_email_subject
            vg_descripcionEmail = My.Resources.recurso_reporte_VisitaCaras_email_body
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_VisitaCaras_descripcion
            LabelControlNombreReporteVigente.Text = NavBar_Item_ReporteGeneralVisitaxCaras.Caption


            ' Only this permission decides whether the report runs. Whether the item was enabled
            ' in habilitaAccesosaReportes does not change the check made here.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.preview_mailresultadosincentivos, v_descripcionReporteAnaliticsBI, "Crystal", v_nombreReporteAnaliticsBI)
                ' The wait form is closed here, in Catch and again in Finally, so a successful run
                ' calls cerrarP360WaitForm twice and a failing one also twice.
                cerrarP360WaitForm()
            Else
                ' Both the title and the body of the denial are looked up through GetString using
                ' Spanish text as keys.
                despliegaAlertaP360yMessageBox(oFormularioContenedor, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as the Visita por Caras handler, with the VisitaExhibiciones resources. Only
    ''' the resource names and the caption differ.
    ''' </summary>
    Private Sub NavBar_Item_ReporteGeneralVisitaxExhibiciones_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_Item_ReporteGeneralVisitaxExhibiciones.LinkClicked
        Try

            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_VisitaExhibiciones_nombre
            vg_subjectEmail = My.Resources.recurso_reporte_VisitaExhibiciones_email_subject
            vg_descripcionEmail = My.Resources.recurso_reporte_VisitaExhibiciones_email_body
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_VisitaExhibiciones_descripcion
            LabelControlNombreReporteVigente.Text = NavBar_Item_ReporteGeneralVisitaxExhibiciones.Caption


            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.preview_mailresultadosincentivos, v_descripcionReporteAnaliticsBI, "Crystal", v_nombreReporteAnaliticsBI)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(oFormularioContenedor, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If


        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as the other report links, with the PerformanceVisita resources, the same
    ''' permission key and the same "Crystal" type.
    ''' </summary>
    Private Sub NavBar_Item_ReportePerformanceVisita_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_Item_ReportePerformanceVisita.LinkClicked
        Try

            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_PerformanceVisita_nombre
            vg_subjectEmail = My.Resources.recurso_reporte_PerformanceVisita_email_subject
            vg_descripcionEmail = My.Resources.recurso_reporte_PerformanceVisita_email_body
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_PerformanceVisita_descripcion
            LabelControlNombreReporteVigente.Text = NavBar_Item_ReportePerformanceVisita.Caption


            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.preview_mailresultadosincentivos, v_descripcionReporteAnaliticsBI, "Crystal", v_nombreReporteAnaliticsBI)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(oFormularioContenedor, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If


        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence again, with the PerformanceVisitaxSupervisor resources, so the four link
    ''' handlers differ only in which resources they read.
    ''' </summary>
    Private Sub NavBar_Item_ReportePerformanceVisitaxSupervisor_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_Item_ReportePerformanceVisitaxSupervisor.LinkClicked
        Try

            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_PerformanceVisitaxSupervisor_nombre
            vg_subjectEmail = My.Resources.recurso_reporte_PerformanceVisitaxSupervisor_email_subject
            vg_descripcionEmail = My.Resources.recurso_reporte_PerformanceVisitaxSupervisor_email_body
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_PerformanceVisitaxSupervisor_descripcion
            LabelControlNombreReporteVigente.Text = NavBar_Item_ReportePerformanceVisitaxSupervisor.Caption


            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.preview_mailresultadosincentivos, v_descripcionReporteAnaliticsBI, "Crystal", v_nombreReporteAnaliticsBI)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(oFormularioContenedor, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If


        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

#End Region


#Region "refresca colaboradores supervisores o todos"
    ''' <summary>
    ''' Shared by the three check buttons and raised on both check and uncheck, so turning a button
    ''' off also reloads with that button's type. For example, toggling CheckButtonOnlyREPs gives
    ''' code 1 and loads type 1 rows.
    ''' </summary>
    Private Sub CheckButton_CheckedChanged(sender As Object, e As EventArgs) Handles CheckButtonOnlySUPs.CheckedChanged, CheckButtonOnlyREPs.CheckedChanged, CheckButtonOnlyGERs.CheckedChanged
        Dim v_consecutivoTipo As Integer

        ' Select Case True compares each sender by reference. A sender that matches none of the
        ' buttons leaves the Integer at its default 0, the same code as GERs.
        Select Case True
            Case sender Is CheckButtonOnlyGERs
                v_consecutivoTipo = 0
            Case sender Is CheckButtonOnlyREPs
                v_consecutivoTipo = 1
            Case sender Is CheckButtonOnlySUPs
                v_consecutivoTipo = 2
        End Select

        Try
            ' A business failure is already handled inside consultaColaboradoresbyTipo. A general
            ' one arrives wrapped and is wrapped again here.
            consultaColaboradoresbyTipo(v_consecutivoTipo)
        Catch oBusinessException As BusinessP360Exception
            Dim v_mensaje_error As String = oBusinessException.errorP360Mensaje
            Module_CapaAccesoDatos.registraLogConeccionyAccion(vg_usuario, v_mensaje_error & System.Reflection.MethodBase.GetCurrentMethod().Name) 'registrar excepción
            'acciones en retorno de excepcion bloqeo
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, oBusinessException.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            Dim v_mensaje_Agregado As String = vbCrLf & "Error general proceso de generación de reportes." & vbCrLf

            Throw New Exception(v_mensaje_Agregado, ex)
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Refills the collaborator table with only the rows of the given type, replacing the earlier
    ''' fill. Then it runs the list-box routine on the notification contacts list.
    ''' </summary>
    Private Sub consultaColaboradoresbyTipo(v_tipoColaborador As Integer)
        Try
            ' LEE FUERZAS
            Me.V_INTERFASE_COLABORADORTableAdapter.FillByTipo(Me.DS_V_INTERFASE_COLABORADOR.V_INTERFASE_COLABORADOR, New Integer?(v_tipoColaborador))

            ' Runs only after a successful fill. If FillByTipo throws, this call is skipped and
            ' the list box is left as it was.
            Module_rutinasGlobalesPharma360.eliminartodosChecksenListBox(ListBox_ColaboradoresContactosNotificaciones)
        Catch oBusinessException As BusinessP360Exception
            Dim v_mensaje_error As String = oBusinessException.errorP360Mensaje
            Module_CapaAccesoDatos.registraLogConeccionyAccion(vg_usuario, v_mensaje_error & System.Reflection.MethodBase.GetCurrentMethod().Name) 'registrar excepción
            'acciones en retorno de excepcion bloqeo
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, oBusinessException.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            Dim v_mensaje_Agregado As String = vbCrLf & "Error general proceso de generación de reportes." & vbCrLf

            Throw New Exception(v_mensaje_Agregado, ex)
        Finally
            ' This method opens no wait form itself, but it closes one on every path, as its
            ' callers do as well.
            cerrarP360WaitForm()
        End Try

    End Sub


#End Region

End Class
