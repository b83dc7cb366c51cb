' Handles clicks on the navigation items of the report designer's option menu, with one handler
' per item and every handler following the same pattern. Each handler loads a report name, an
' email subject, an email body and a description from the project resources into class fields, and
' shows the item's caption in the current-report label. It then checks the
' "OperadorGeneralSistemaFunc" permission. With permission, it opens the wait form, passes the
' container form, an image, the description, an engine tag and the name to
' preparaVariablesEjecucionReporte, and closes the wait form; without permission, it shows an
' alert instead. Any exception raised in these steps is shown as an error alert, and the wait form
' is closed again in Finally on every path.
Imports Seguridad.RetrieveSecurity

Partial Public Class UserControlAnaliticsBIP360
	Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Menu de opciones AnaliticsBI"
    'Bloque de subrutinas y Codigos que gestionan el menu de opciones disponibles en el diseñador de reporte

    Private Sub NavBar_Item_ReporteFFVVComisionesColaboradores_Modelo3_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_Item_ReporteFFVVComisionesColaboradores_Modelo3.LinkClicked
        ' The whole sequence sits in one Try, so a failure in a resource lookup, the permission
        ' check or the report preparation ends in the same error alert instead of escaping the
        ' click event.
        Try
            ' These four fields are assigned before the permission check, so a denied click still
            ' replaces the previously selected report's name, subject, body and description with
            ' this item's values.
            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_ComisionesColaborador_nombre
            ' The email subject and body are only stored in fields here; unlike the name and
            ' description, they are not passed as arguments to preparaVariablesEjecucionReporte.
            vg_subjectEmail = My.Resources.recurso_reporte_ComisionesColaborador_email_subject
            vg_descripcionEmail = My.Resources.recurso_reporte_ComisionesColaborador_email
            ' This field is what reaches preparaVariablesEjecucionReporte as its third argument,
            ' so the resource chosen here decides the description used for the report.
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_Resultadosincentivos_descripcion
            ' The label shows the navigation item's caption rather than a resource string, so
            ' changing the caption in the designer changes what the user sees here.
            LabelControlNombreReporteVigente.Text = NavBar_Item_ReporteFFVVComisionesColaboradores_Modelo3.Caption
            ' Every handler in this file checks this same permission key, so all items of this
            ' menu share one access rule; a change here has to be repeated in each handler.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                ' The wait form is opened only after the permission passes, so the denied path
                ' never shows it.
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                ' The second argument is the image for this report, and the fourth is an engine
                ' tag. The tags used in this file are "Crystal", "Devexpress", "Excel" and
                ' "Formulario", and this item uses "Crystal".
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.preview_mailresultadosincentivos, v_descripcionReporteAnaliticsBI, "Crystal", v_nombreReporteAnaliticsBI)
                ' Closing here hides the wait form as soon as preparation returns; the Finally
                ' block calls the same routine again, so on success it runs twice.
                cerrarP360WaitForm()
            Else
                ' The denied path passes the literal message texts through DataLayer.GetString,
                ' with String.Empty and "Alerta" as the remaining arguments; no report preparation
                ' happens on this path.
                despliegaAlertaP360yMessageBox(oFormularioContenedor, DataLayer.GetString("Mensaje Informativo"), DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            ' This closes the wait form if the exception came after it opened; it also runs when
            ' none was opened, for example when a resource lookup or the permission check throws.
            cerrarP360WaitForm()
            ' LeeExcepcion supplies the text of the error alert from the caught exception, with
            ' "Error" as the alert kind and the failure message resource as its title.
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            ' This runs on every path, including the denied one where no wait form was opened.
            ' cerrarP360WaitForm therefore has to tolerate being called with nothing open or after
            ' an earlier close.
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' This handler follows the same flow as the one above for the visit-by-training report, using
    ''' the incentive results preview image and the "Crystal" tag.
    ''' </summary>
    Private Sub NavBar_Item_ReportelVisitaxCapacitacion_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_Item_ReportelVisitaxCapacitacion.LinkClicked
        Try
            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_VisitaCapacitacion_nombre
            vg_subjectEmail = My.Resources.recurso_reporte_VisitaCapacitacion_email_subject
            vg_descripcionEmail = My.Resources.recurso_reporte_VisitaCapacitacion_email_body
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_VisitaCapacitacion_descripcion
            LabelControlNombreReporteVigente.Text = NavBar_Item_ReportelVisitaxCapacitacion.Caption
            ' This uses the same shared permission key, so access to this report cannot be granted
            ' separately from the other items.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                ' Preparation receives the description and name just stored in the fields; on an
                ' exception, the shared catch path runs.
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.preview_mailresultadosincentivos, v_descripcionReporteAnaliticsBI, "Crystal", v_nombreReporteAnaliticsBI)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(oFormularioContenedor, DataLayer.GetString("Mensaje Informativo"), DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' This variant of the integral sales-force panel takes its name and email texts from the
    ''' sinDDD resources. It reuses the description resource of the integral panel handler at the
    ''' end of the file.
    ''' </summary>
    Private Sub NavBar_Item_ReporteFFVV_Integral_sinDDD_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_Item_ReporteFFVV_Integral_sinDDD.LinkClicked
        Try
            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_FuerzaVentasPanelProductos_sinDDD_nombre
            vg_subjectEmail = My.Resources.recurso_reporte_FuerzaVentasPanelProductos_sinDDD_email_subject
            vg_descripcionEmail = My.Resources.recurso_reporte_FuerzaVentasPanelProductos_sinDDD_email_body
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_FuerzaVentasPanelProductos_descripcion
            ' Only the caption tells this item apart from the integral panel in the label, since
            ' both share the description and image.
            LabelControlNombreReporteVigente.Text = NavBar_Item_ReporteFFVV_Integral_sinDDD.Caption
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                ' This handler uses the "Devexpress" tag with the sales-force preview image, the
                ' same pair as the integral panel handler.
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.preview_ReporteFFVV, v_descripcionReporteAnaliticsBI, "Devexpress", v_nombreReporteAnaliticsBI)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(oFormularioContenedor, DataLayer.GetString("Mensaje Informativo"), DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' This handler follows the same flow for the model 2 monthly incentive results report, with
    ''' name, subject, body and description all taken from its Mod2 resources.
    ''' </summary>
    Private Sub NavBar_Item_ReporteResultadosIncentivos_Modelo2_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_Item_ReporteResultadosIncentivos_Modelo2.LinkClicked
        Try
            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_ResultadosMensualesIncentivosMod2_nombre
            vg_subjectEmail = My.Resources.recurso_reporte_ResultadosMensualesIncentivosMod2_email_subject
            vg_descripcionEmail = My.Resources.recurso_reporte_ResultadosMensualesIncentivosMod2_email_body
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_ResultadosMensualesIncentivosMod2_descripcion
            LabelControlNombreReporteVigente.Text = NavBar_Item_ReporteResultadosIncentivos_Modelo2.Caption
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                ' The image argument here is the warning icon resource rather than a preview
                ' picture, paired with the "Crystal" tag.
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.warning_icon32, v_descripcionReporteAnaliticsBI, "Crystal", v_nombreReporteAnaliticsBI)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(oFormularioContenedor, DataLayer.GetString("Mensaje Informativo"), DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' This handler follows the same flow for the monthly ranking report of the consolidated
    ''' commissions, with all four texts taken from the RankingMensual resources.
    ''' </summary>
    Private Sub NavBar_Item_ReporteFFVVComisionesConsolidadoRanking_Modelo3_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_Item_ReporteFFVVComisionesConsolidadoRanking_Modelo3.LinkClicked
        Try
            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_ModeloNORREFENRankingMensual_nombre
            vg_subjectEmail = My.Resources.recurso_reporte_ModeloNORREFENRankingMensual_email_subject
            vg_descripcionEmail = My.Resources.recurso_reporte_ModeloNORREFENRankingMensual_email_body
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_ModeloNORREFENRankingMensual_descripcion
            LabelControlNombreReporteVigente.Text = NavBar_Item_ReporteFFVVComisionesConsolidadoRanking_Modelo3.Caption
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                ' This uses the "Crystal" tag with the incentive results preview image, like the
                ' other model 3 commission handlers.
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.preview_mailresultadosincentivos, v_descripcionReporteAnaliticsBI, "Crystal", v_nombreReporteAnaliticsBI)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(oFormularioContenedor, DataLayer.GetString("Mensaje Informativo"), DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' This handler follows the same flow for the model 3 sales commissions report, with all four
    ''' texts taken from the ComisionesVentas resources.
    ''' </summary>
    Private Sub NavBar_Item_ReporteFFVVComisionesVentas_Modelo3_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_Item_ReporteFFVVComisionesVentas_Modelo3.LinkClicked
        Try
            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_ModeloNORREFENComisionesVentas_nombre
            vg_subjectEmail = My.Resources.recurso_reporte_ModeloNORREFENComisionesVentas_email_subject
            vg_descripcionEmail = My.Resources.recurso_reporte_ModeloNORREFENComisionesVentas_email_body
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_ModeloNORREFENComisionesVentas_descripcion
            LabelControlNombreReporteVigente.Text = NavBar_Item_ReporteFFVVComisionesVentas_Modelo3.Caption
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                ' The call matches the other model 3 handlers except for the description and name,
                ' which come from the fields set above.
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.preview_mailresultadosincentivos, v_descripcionReporteAnaliticsBI, "Crystal", v_nombreReporteAnaliticsBI)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(oFormularioContenedor, DataLayer.GetString("Mensaje Informativo"), DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' This handler follows the same flow for the model 3 prescription commissions report, whose
    ''' resources carry the RX suffix.
    ''' </summary>
    Private Sub NavBar_Item_ReporteFFVVComisionesPrescripciones_Modelo3_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_Item_ReporteFFVVComisionesPrescripciones_Modelo3.LinkClicked
        Try
            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_ModeloNORREFENComisionesRX_nombre
            vg_subjectEmail = My.Resources.recurso_reporte_ModeloNORREFENComisionesRX_email_subject
            vg_descripcionEmail = My.Resources.recurso_reporte_ModeloNORREFENComisionesRX_email_body
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_ModeloNORREFENComisionesRX_descripcion
            LabelControlNombreReporteVigente.Text = NavBar_Item_ReporteFFVVComisionesPrescripciones_Modelo3.Caption
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                ' The tag and image match the other Crystal handlers, so only the fields set above
                ' distinguish this report.
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.preview_mailresultadosincentivos, v_descripcionReporteAnaliticsBI, "Crystal", v_nombreReporteAnaliticsBI)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(oFormularioContenedor, DataLayer.GetString("Mensaje Informativo"), DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' This handler follows the same flow for the strategic Excel dashboard, with texts taken from
    ''' the DashboardExcel1 resources.
    ''' </summary>
    Private Sub NavBar_Item_ReporteEstrategico_DashBoardExcel1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_Item_ReporteEstrategico_DashBoardExcel1.LinkClicked
        Try
            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_DashboardExcel1_nombre
            vg_subjectEmail = My.Resources.recurso_reporte_DashboardExcel1_email_subject
            vg_descripcionEmail = My.Resources.recurso_reporte_DashboardExcel1_email_body
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_DashboardExcel1_descripcion
            LabelControlNombreReporteVigente.Text = NavBar_Item_ReporteEstrategico_DashBoardExcel1.Caption
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                ' This is the only handler in this file that uses the "Excel" tag, paired with its
                ' own dashboard preview image.
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.preview_DashboardExcel1, v_descripcionReporteAnaliticsBI, "Excel", v_nombreReporteAnaliticsBI)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(oFormularioContenedor, DataLayer.GetString("Mensaje Informativo"), DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' This handler follows the same flow for the model 3 market commissions report, whose
    ''' resources carry the MDO suffix.
    ''' </summary>
    Private Sub NavBar_Item_ReporteFFVVComisionesMercado_Modelo3_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_Item_ReporteFFVVComisionesMercado_Modelo3.LinkClicked
        Try
            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_ModeloNORREFENComisionesMDO_nombre
            vg_subjectEmail = My.Resources.recurso_reporte_ModeloNORREFENComisionesMDO_email_subject
            vg_descripcionEmail = My.Resources.recurso_reporte_ModeloNORREFENComisionesMDO_email_body
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_ModeloNORREFENComisionesMDO_descripcion
            LabelControlNombreReporteVigente.Text = NavBar_Item_ReporteFFVVComisionesMercado_Modelo3.Caption
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                ' The "Crystal" tag and incentive results preview image are shared with the other
                ' model 3 commission handlers.
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.preview_mailresultadosincentivos, v_descripcionReporteAnaliticsBI, "Crystal", v_nombreReporteAnaliticsBI)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(oFormularioContenedor, DataLayer.GetString("Mensaje Informativo"), DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' This handler follows the same flow for B2B information generation. Here the name resource
    ''' has no _nombre suffix, and the description comes from recurso_generaInformacionB2B.
    ''' </summary>
    Private Sub NavBar_Item_GeneracionInformacionB2B_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_Item_GeneracionInformacionB2B.LinkClicked
        Try
            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_GeneraInformacionB2B
            vg_subjectEmail = My.Resources.recurso_reporte_GeneraInformacionB2B_email_subject
            vg_descripcionEmail = My.Resources.recurso_reporte_GeneraInformacionB2B_email_body
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_generaInformacionB2B
            LabelControlNombreReporteVigente.Text = NavBar_Item_GeneracionInformacionB2B.Caption
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                ' This is the only handler in this file that uses the "Formulario" tag, passed
                ' with the B2B image; what that tag leads to is decided inside
                ' preparaVariablesEjecucionReporte.
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.B2B_500x500, v_descripcionReporteAnaliticsBI, "Formulario", v_nombreReporteAnaliticsBI)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(oFormularioContenedor, DataLayer.GetString("Mensaje Informativo"), DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' The method name does not follow the item's name, but the Handles clause binds it to
    ''' NavBar_Item_ReporteFFVV_Integral, which is what wires the click.
    ''' </summary>
    Private Sub NavBar_ReporteFFVV_panel_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_Item_ReporteFFVV_Integral.LinkClicked
        Try
            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_FuerzaVentasPanelProductos_nombre
            vg_subjectEmail = My.Resources.recurso_reporte_FuerzaVentasPanelProductos_email_subject
            vg_descripcionEmail = My.Resources.recurso_reporte_FuerzaVentasPanelProductos_email_body
            ' This description resource is the same one the sinDDD handler uses, so editing it
            ' changes both reports.
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_FuerzaVentasPanelProductos_descripcion
            LabelControlNombreReporteVigente.Text = NavBar_Item_ReporteFFVV_Integral.Caption
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                ' This is the only handler that shows mensaje_recopilandoInformacion in the wait
                ' form; all others use mensaje_procesandoInformacion.
                abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)
                ' Like the sinDDD variant, this passes the "Devexpress" tag with the sales-force
                ' preview image.
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.preview_ReporteFFVV, v_descripcionReporteAnaliticsBI, "Devexpress", v_nombreReporteAnaliticsBI)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(oFormularioContenedor, DataLayer.GetString("Mensaje Informativo"), DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
#End Region

End Class
