Imports Seguridad
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Windows
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports System.Text
Imports System.Net.Mail
Imports System.Environment
Imports System.Windows.Forms
Imports DevExpress.XtraCharts.Designer
Imports DevExpress.XtraRichEdit.Menu

Partial Public Class UserControlAnaliticsBIP360
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''_____________________________________________________________________________________
    ''reportes para uso de exportación y envío de correo por buzón
    ''____________________________________________________________________________________
    Private Sub NavBar_Item_ReporteCyritia_Cyritia3_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_Item_ReporteCyritia_Cyritia3.LinkClicked
        ' Opens the third tactical report. Every nav handler follows the same order: set the
        ' report texts, check the permission, then prepare the report between opening and closing
        ' the wait form.
        Try
            'parametros de ejecución del reporte
            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_Cyritia3_nombre 'especifico del reporte para interface de usuario
            ' Assigned before the permission check. The subject and body used for sending switch
            ' to this report on every click, even when the launch is then refused.
            vg_subjectEmail = My.Resources.recurso_reporte_Cyritia3_email_subject 'importante para el reporte que va a ser emailed
            vg_descripcionEmail = My.Resources.recurso_reporte_Cyritia3_email_body 'importante para el reporte que va a ser emailed
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_Cyritia3_descripcion 'especifico del reporte para interface de usuario
            ' The label also updates before the permission check, so it names the clicked report
            ' even if access is denied.
            LabelControlNombreReporteVigente.Text = Me.NavBar_Item_ReporteCyritia_Cyritia3.Caption

            ' Every report handler here checks this same permission name. Changing it for one
            ' report means editing that handler alone.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                ' The tactical handlers and the first operational handler show the "recopilando"
                ' wait message. The rest show "procesando".
                abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)
                ' The fourth argument is "Devexpress" here. Only the three incentive handlers pass
                ' "Crystal".
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.preview_ReporteCyritia3, v_descripcionReporteAnaliticsBI, "Devexpress", v_nombreReporteAnaliticsBI)
                cerrarP360WaitForm()
            Else
                ' On the denied path no wait form is opened and no report is prepared. Only the
                ' alert appears.
                despliegaAlertaP360yMessageBox(oFormularioContenedor, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As Exception
            ' Closed before the alert, so the error message is not shown while the wait form is
            ' still up.
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            ' Runs on every path. The close repeats after the success or error close, and it also
            ' runs on the denied path where nothing was opened.
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the incentive parameter configuration report. Name and email texts come from the
    ''' ParametrosRankingMensual resources, and the description comes from ParametrosIncentivos.
    ''' </summary>
    Private Sub NavBar_ParamIncentivos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_Item_ReporteConfiguracionParametrosIncentivos_Modelo1.LinkClicked
        Try
            'parametros de ejecución del reporte
            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_ParametrosRankingMensual_nombre 'especifico del reporte para interface de usuario
            vg_subjectEmail = My.Resources.recurso_reporte_ParametrosRankingMensual_email_subject 'importante para el reporte que va a ser emailed
            vg_descripcionEmail = My.Resources.recurso_reporte_ParametrosRankingMensual_email_body 'importante para el reporte que va a ser emailed
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_ParametrosIncentivos_descripcion 'especifico del reporte para interface de usuario
            LabelControlNombreReporteVigente.Text = Me.NavBar_Item_ReporteConfiguracionParametrosIncentivos_Modelo1.Caption

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                ' One of the three handlers that pass "Crystal" instead of "Devexpress".
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.Preview_ParametrosIncentivos, v_descripcionReporteAnaliticsBI, "Crystal", v_nombreReporteAnaliticsBI)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(oFormularioContenedor, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the ranked segment results report. Name and email texts come from the
    ''' SegmentosRanqueados resources, and the description comes from Resultadosxranking.
    ''' </summary>
    Private Sub NavBar_ResultadosSegmentos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_Item_ReporteResultadosSegmentos_Modelo1.LinkClicked
        Try
            'parametros de ejecución del reporte
            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_SegmentosRanqueados_nombre 'especifico del reporte para interface de usuario
            vg_subjectEmail = My.Resources.recurso_reporte_SegmentosRanqueados_email_subject 'importante para el reporte que va a ser emailed
            vg_descripcionEmail = My.Resources.recurso_reporte_SegmentosRanqueados_email_body 'importante para el reporte que va a ser emailed
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_Resultadosxranking_descripcion 'especifico del reporte para interface de usuario
            LabelControlNombreReporteVigente.Text = Me.NavBar_Item_ReporteResultadosSegmentos_Modelo1.Caption

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                ' Passes "Crystal", like the other two incentive handlers.
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.preview_resultadosxranking, v_descripcionReporteAnaliticsBI, "Crystal", v_nombreReporteAnaliticsBI)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(oFormularioContenedor, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the monthly incentive results report.
    ''' </summary>
    Private Sub NavBar_ResultadosIncentivos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_Item_ReporteResultadosIncentivos_Modelo1.LinkClicked
        Try
            'parametros de ejecución del reporte
            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_ResultadosMensualesIncentivos_nombre 'especifico del reporte para interface de usuario
            vg_subjectEmail = My.Resources.recurso_reporte_ResultadosMensualesIncentivos_email_subject 'importante para el reporte que va a ser emailed
            vg_descripcionEmail = My.Resources.recurso_reporte_ResultadosMensualesIncentivos_email_body 'importante para el reporte que va a ser emailed
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_Resultadosincentivos_descripcion 'especifico del reporte para interface de usuario
            LabelControlNombreReporteVigente.Text = Me.NavBar_Item_ReporteResultadosIncentivos_Modelo1.Caption

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                ' Passes "Crystal", like the other two incentive handlers.
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.preview_resultadosincentivos, v_descripcionReporteAnaliticsBI, "Crystal", v_nombreReporteAnaliticsBI)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(oFormularioContenedor, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the sales force productivity report. It shares preview_ReporteGerencial and the
    ''' Gerencial description with the management report handler, so editing those resources changes
    ''' both reports. Only the name and email texts differ.
    ''' </summary>
    Private Sub NavBar_Item_ReporteProductividadFFVV_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_Item_ReporteProductividadFFVV.LinkClicked
        Try
            'parametros de ejecución del reporte
            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_ProductividadRecetaria_nombre 'especifico del reporte para interface de usuario
            vg_subjectEmail = My.Resources.recurso_reporte_ProductividadRecetaria_email_subject 'importante para el reporte que va a ser emailed
            vg_descripcionEmail = My.Resources.recurso_reporte_ProductividadRecetaria_email_body 'importante para el reporte que va a ser emailed
            ' Same description resource as the management report handler.
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_Gerencial_descripcion 'especifico del reporte para interface de usuario
            LabelControlNombreReporteVigente.Text = Me.NavBar_Item_ReporteProductividadFFVV.Caption

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                ' Same preview resource as the management report handler.
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.preview_ReporteGerencial, v_descripcionReporteAnaliticsBI, "Devexpress", v_nombreReporteAnaliticsBI)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(oFormularioContenedor, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the management sales rotation report. Its preview and description resources are also
    ''' used by the productivity handler.
    ''' </summary>
    Private Sub NavBar_Item_ReporteGerencialVentasRotacion_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_Item_ReporteGerencialVentasRotacion.LinkClicked
        Try
            'parametros de ejecución del reporte
            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_Gerencial_nombre 'especifico del reporte para interface de usuario
            vg_subjectEmail = My.Resources.recurso_reporte_Gerencial_email_subject 'importante para el reporte que va a ser emailed
            vg_descripcionEmail = My.Resources.recurso_reporte_Gerencial_email_body 'importante para el reporte que va a ser emailed
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_Gerencial_descripcion 'especifico del reporte para interface de usuario
            LabelControlNombreReporteVigente.Text = Me.NavBar_Item_ReporteGerencialVentasRotacion.Caption

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.preview_ReporteGerencial, v_descripcionReporteAnaliticsBI, "Devexpress", v_nombreReporteAnaliticsBI)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(oFormularioContenedor, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the first tactical report.
    ''' </summary>
    Private Sub NavBar_Item_ReporteCyritia_Cyritia1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_Item_ReporteCyritia_Cyritia1.LinkClicked
        Try
            'parametros de ejecución del reporte
            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_Cyritia1_nombre 'especifico del reporte para interface de usuario
            vg_subjectEmail = My.Resources.recurso_reporte_Cyritia1_email_subject 'importante para el reporte que va a ser emailed
            vg_descripcionEmail = My.Resources.recurso_reporte_Cyritia1_email_body 'importante para el reporte que va a ser emailed
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_Cyritia1_descripcion 'especifico del reporte para interface de usuario
            LabelControlNombreReporteVigente.Text = Me.NavBar_Item_ReporteCyritia_Cyritia1.Caption

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.preview_ReporteCyritia1, v_descripcionReporteAnaliticsBI, "Devexpress", v_nombreReporteAnaliticsBI)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(oFormularioContenedor, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the second tactical report.
    ''' </summary>
    Private Sub NavBar_Item_ReporteCyritia_Cyritia2_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_Item_ReporteCyritia_Cyritia2.LinkClicked
        Try
            'parametros de ejecución del reporte
            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_Cyritia2_nombre 'especifico del reporte para interface de usuario
            vg_subjectEmail = My.Resources.recurso_reporte_Cyritia2_email_subject 'importante para el reporte que va a ser emailed
            vg_descripcionEmail = My.Resources.recurso_reporte_Cyritia2_email_body 'importante para el reporte que va a ser emailed
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_Cyritia2_descripcion 'especifico del reporte para interface de usuario
            LabelControlNombreReporteVigente.Text = Me.NavBar_Item_ReporteCyritia_Cyritia2.Caption

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.preview_ReporteCyritia2, v_descripcionReporteAnaliticsBI, "Devexpress", v_nombreReporteAnaliticsBI)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(oFormularioContenedor, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the first operational report.
    ''' </summary>
    Private Sub NavBar_ReporteOperativo_Operativo1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_ReporteOperativo_Operativo1.LinkClicked
        Try
            'parametros de ejecución del reporte
            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_Operativo1_nombre 'especifico del reporte para interface de usuario
            vg_subjectEmail = My.Resources.recurso_reporte_Operativo1_email_subject 'importante para el reporte que va a ser emailed
            vg_descripcionEmail = My.Resources.recurso_reporte_Operativo1_email_body 'importante para el reporte que va a ser emailed
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_Operativo1_descripcion 'especifico del reporte para interface de usuario
            LabelControlNombreReporteVigente.Text = Me.NavBar_ReporteOperativo_Operativo1.Caption

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.preview_ReporteOperativo1, v_descripcionReporteAnaliticsBI, "Devexpress", v_nombreReporteAnaliticsBI)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(oFormularioContenedor, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the second operational report.
    ''' </summary>
    Private Sub NavBar_ReporteOperativo_Operativo2_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_ReporteOperativo_Operativo2.LinkClicked
        Try
            'parametros de ejecución del reporte
            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_Operativo2_nombre 'especifico del reporte para interface de usuario
            vg_subjectEmail = My.Resources.recurso_reporte_Operativo2_email_subject 'importante para el reporte que va a ser emailed
            vg_descripcionEmail = My.Resources.recurso_reporte_Operativo2_email_body 'importante para el reporte que va a ser emailed
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_Operativo2_descripcion 'especifico del reporte para interface de usuario
            LabelControlNombreReporteVigente.Text = Me.NavBar_ReporteOperativo_Operativo2.Caption

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.preview_ReporteOperativo2, v_descripcionReporteAnaliticsBI, "Devexpress", v_nombreReporteAnaliticsBI)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(oFormularioContenedor, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the third operational report.
    ''' </summary>
    Private Sub NavBar_ReporteOperativo_Operativo3_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBar_ReporteOperativo_Operativo3.LinkClicked
        Try
            'parametros de ejecución del reporte
            v_nombreReporteAnaliticsBI = My.Resources.recurso_reporte_Operativo3_nombre 'especifico del reporte para interface de usuario
            vg_subjectEmail = My.Resources.recurso_reporte_Operativo3_email_subject 'importante para el reporte que va a ser emailed
            vg_descripcionEmail = My.Resources.recurso_reporte_Operativo3_email_body 'importante para el reporte que va a ser emailed
            v_descripcionReporteAnaliticsBI = My.Resources.recurso_reporte_Operativo3_descripcion 'especifico del reporte para interface de usuario
            LabelControlNombreReporteVigente.Text = Me.NavBar_ReporteOperativo_Operativo3.Caption

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                preparaVariablesEjecucionReporte(oFormularioContenedor, My.Resources.preview_ReporteOperativo3, v_descripcionReporteAnaliticsBI, "Devexpress", v_nombreReporteAnaliticsBI)
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(oFormularioContenedor, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Checks or unchecks every contact in the notification list to match the switch position. It
    ''' opens no wait form.
    ''' </summary>
    Private Sub ToggleSwitchSelectUnSelect_Toggled(sender As Object, e As EventArgs) Handles ToggleSwitchSelectUnSelect.Toggled
        Try
            ' On checks every item. Off clears every check. No item keeps its earlier state in
            ' either case.
            If ToggleSwitchSelectUnSelect.IsOn Then
                seleccionarTodosChecksenListBox(ListBox_ColaboradoresContactosNotificaciones)
            Else
                eliminartodosChecksenListBox(ListBox_ColaboradoresContactosNotificaciones)
            End If
        Catch bpex As BusinessP360Exception
            ' Business exceptions are logged and shown to the user, and they do not leave the
            ' handler.
            Dim mensajeerror As String = bpex.errorP360Mensaje
            ' The handler name is appended to the message with no separator. A message "X" is
            ' logged as "XToggleSwitchSelectUnSelect_Toggled".
            registraLogConeccionyAccion(vg_usuario, mensajeerror & System.Reflection.MethodBase.GetCurrentMethod().Name)
            despliegaAlertaP360yMessageBox(oFormularioContenedor, My.Resources.mensaje_errorEjecucionProceso, bpex.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            Dim mensaje As String = vbCrLf & "Error general proceso de generación de reportes." & vbCrLf
            ' Any other exception is wrapped and rethrown out of the event handler, with the
            ' original kept as InnerException. It is not shown through the alert here.
            Throw New Exception(mensaje, ex)
        Finally
            ' Closes the wait form even though this handler never opens one.
            cerrarP360WaitForm()
        End Try
    End Sub

End Class
