' Shows a Crystal Reports file chosen by name in a viewer form, filling its parameters and
' database logon from global settings. Each Show overload stores the report name and any year,
' month or collaborator code in fields, then shows the form. The viewer's Load handler reads those
' fields: it builds connection info from the global connection string, loads the report from the
' Reportes folder, and sets parameters according to which report it is. It then applies the logon
' to the main report and its subreports before handing the report to the viewer. The loaded
' document is shared through a global variable and released in the viewer's Disposed handler.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Public Class frmVisualizadorReportesCrystalReports
    ''' <summary>
    ''' Report file name, relative to the Reportes folder; it is also compared with resource strings
    ''' to decide which parameters the report gets.
    ''' </summary>
    Dim v_reporte As String
    Dim strPath As String
    Dim v_anio As Integer
    Dim v_mes As String
    Dim v_cod_Colaborador As Integer
    ''' <summary>
    ''' This form's own reference to the loaded document; the global one can be replaced by another
    ''' viewer, so Disposed releases this one.
    ''' </summary>
    Dim v_reporte_documento As ReportDocument

    Dim Smtp_Server As Net.Mail.SmtpClient

    ''' <summary>
    ''' Used by both the Load handler, which calls FindAllControls, and the Resize handler, which
    ''' calls ResizeAllControls.
    ''' </summary>
    Dim oRedimensionarP360 As New RedimensionarP360


    ''' <summary>
    ''' Overload that takes only the report name, for reports that need no period or collaborator.
    ''' </summary>
    Public Sub Show(ByVal p_reporte As String)

        Try
            v_reporte = p_reporte
            MyBase.Show()
            ' Processes pending window messages so the form is drawn before the viewer check and
            ' before control returns to the caller.
            Application.DoEvents()
            ' The fields are assigned before MyBase.Show, which loads the viewer whose
            ' Load handler reads them. v_anio stays 0 and v_mes stays Nothing in this overload, so
            ' only reports that take neither get sensible parameters.
            If CrystalReportViewer1 Is Nothing Then Me.InitializeComponent()

        Catch ex As Exception
            ' Wraps the failure with the original as inner exception; callers must handle it.
            Throw New Exception("No se ha podido inicializar componente de reportes Crystal!" & vbNewLine, ex)

        End Try

    End Sub

    ''' <summary>
    ''' The only overload that sets the collaborator code, so it is the one the per-collaborator and
    ''' visit reports depend on.
    ''' </summary>
    Public Sub Show(ByVal p_reporte As String, ByVal p_anio As Integer, p_mes As String, ByVal p_cod_Colaborador As Integer)

        Try
            v_reporte = p_reporte
            v_anio = p_anio
            v_mes = p_mes
            v_cod_Colaborador = p_cod_Colaborador
            MyBase.Show()
            Application.DoEvents()
            If CrystalReportViewer1 Is Nothing Then Me.InitializeComponent()

        Catch ex As Exception
            Throw New Exception("No se ha podido inicializar componente de reportes Crystal!" & vbNewLine, ex)

        End Try

    End Sub

    ''' <summary>
    ''' Year and month overload; v_cod_Colaborador keeps its previous value, 0 on a new form. Unlike
    ''' the other overloads, it logs the error before rethrowing.
    ''' </summary>
    Public Sub Show(ByVal p_reporte As String, ByVal p_anio As Integer, p_mes As String)

        Try
            v_reporte = p_reporte
            v_anio = p_anio
            v_mes = p_mes

            MyBase.Show()
            Application.DoEvents()
            If CrystalReportViewer1 Is Nothing Then Me.InitializeComponent()

        Catch ex As Exception
            Dim strError As String = "Método Show " & ex.Message

            'Registrando los errores generados

            registraLogConeccionyAccion(vg_usuario, strError)
            Throw New Exception("No se ha podido inicializar componente de reportes Crystal!" & vbNewLine, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Runs while MyBase.Show is executing, so the fields must already be set. Its errors are
    ''' logged and shown in a message box, not thrown, so the callers' Catch blocks in Show never
    ''' see them.
    ''' </summary>
    Private Sub CrystalReportViewer1_Load(sender As Object, e As EventArgs) Handles CrystalReportViewer1.Load
        Try
            'obtener tamaño actual del formulario (carga)
            oRedimensionarP360.FindAllControls(Me)

            Dim myConnectionInfo As New ConnectionInfo()
            ' For example, "Data Source=srv;Initial Catalog=db;User ID=u;Password=p" yields
            ' ServerName srv, DatabaseName db, UserID u and Password p; no other connection-string
            ' settings are carried over.
            Dim vl_connectionStringBuilder As New SqlConnectionStringBuilder(vg_connectionStringP360)

            With myConnectionInfo
                .DatabaseName = vl_connectionStringBuilder.InitialCatalog
                .UserID = vl_connectionStringBuilder.UserID
                .Password = vl_connectionStringBuilder.Password
                .ServerName = vl_connectionStringBuilder.DataSource
                .AllowCustomConnection = True
            End With

            ' The new document goes into the global and into v_reporte_documento, so Disposed can
            ' tell whether the global still points to it.
            vg_crystal_reports_reporte_ejecutado = New ReportDocument()
            v_reporte_documento = vg_crystal_reports_reporte_ejecutado
            ' The path is relative, so it resolves against the process's current working
            ' directory.
            vg_crystal_reports_reporte_ejecutado.Load("Reportes\" & v_reporte)

            ' Establecer parámetros para el reporte
            Try

                ' Every report gets the logo URL first; a report without this parameter fails into
                ' the parameter Catch below.
                vg_crystal_reports_reporte_ejecutado.SetParameterValue("p_urlLogoEmpresa", vg_URL_logo_empresarial_laboratorio_implementacion)


                ' Monthly reports that take only year and month. Coming from the single-argument
                ' Show, they would receive 0 and Nothing.
                If (v_reporte = My.Resources.recurso_reporte_ModeloNORREFENRankingMensual_nombre) Or (v_reporte = My.Resources.recurso_reporte_ModeloNORREFENComisionesVentas_nombre) Or (v_reporte = My.Resources.recurso_reporte_ModeloNORREFENComisionesRX_nombre) Or (v_reporte = My.Resources.recurso_reporte_ModeloNORREFENComisionesMDO_nombre) Or (v_reporte = My.Resources.recurso_reporte_ComisionesColaborador_nombre) Or (v_reporte = My.Resources.recurso_reporte_ParametrosRankingMensual_nombre) Or (v_reporte = My.Resources.recurso_reporte_SegmentosRanqueados_nombre) Or (v_reporte = My.Resources.recurso_reporte_ResultadosMensualesIncentivos_nombre) Or (v_reporte = My.Resources.recurso_reporte_ResultadosMensualesIncentivosMod2_nombre) Then
                    vg_crystal_reports_reporte_ejecutado.SetParameterValue("p_anio", v_anio)
                    vg_crystal_reports_reporte_ejecutado.SetParameterValue("p_mes", v_mes)

                ElseIf (v_reporte = My.Resources.recurso_reporte_ModeloNORREFENComisionesRXxColaborador_nombre) Or (v_reporte = My.Resources.recurso_reporte_ModeloNORREFENComisionesMDOxColaborador_nombre) Or (v_reporte = My.Resources.recurso_reporte_ModeloNORREFENComisionesVentasxColaborador_nombre) Then
                    vg_crystal_reports_reporte_ejecutado.SetParameterValue("p_anio", v_anio)
                    vg_crystal_reports_reporte_ejecutado.SetParameterValue("p_mes", v_mes)
                    vg_crystal_reports_reporte_ejecutado.SetParameterValue("p_codColaborador", v_cod_Colaborador)

                ElseIf (v_reporte = My.Resources.recurso_reporte_PerformanceVisita_nombre) Or (v_reporte = My.Resources.recurso_reporte_PerformanceVisitaxSupervisor_nombre) Then
                    vg_crystal_reports_reporte_ejecutado.SetParameterValue("p_codFichero", vg_reporte_bi_codFichero)
                    vg_crystal_reports_reporte_ejecutado.SetParameterValue("p_codColaborador", v_cod_Colaborador)

                ElseIf (v_reporte = My.Resources.recurso_reporte_VisitaCapacitacion_nombre) Or (v_reporte = My.Resources.recurso_reporte_VisitaCaras_nombre) Or (v_reporte = My.Resources.recurso_reporte_VisitaExhibiciones_nombre) Then
                    ' With a collaborator, the report gets the date range, the code and fixed
                    ' "00000" supervisor and visited codes. With code 0, only the date range is
                    ' set. Reports matching no branch get only the logo parameter.
                    If v_cod_Colaborador <> 0 Then
                        vg_crystal_reports_reporte_ejecutado.SetParameterValue("p_fechaInicial", vg_reporte_bi_fecha_corte_inicio)
                        vg_crystal_reports_reporte_ejecutado.SetParameterValue("p_fechaFinal", vg_reporte_bi_fecha_corte_fin)
                        vg_crystal_reports_reporte_ejecutado.SetParameterValue("p_codColaborador", v_cod_Colaborador)

                        vg_crystal_reports_reporte_ejecutado.SetParameterValue("p_codSupervisor", "00000")
                        vg_crystal_reports_reporte_ejecutado.SetParameterValue("p_codVisitado", "00000")
                    Else
                        vg_crystal_reports_reporte_ejecutado.SetParameterValue("p_fechaInicial", vg_reporte_bi_fecha_corte_inicio)
                        vg_crystal_reports_reporte_ejecutado.SetParameterValue("p_fechaFinal", vg_reporte_bi_fecha_corte_fin)

                    End If
                End If
            Catch ex As Exception When ex.Message.Contains("parameter") Or ex.Message.Contains("parámetro") Or ex.Message.Contains("DISP_E_BADINDEX")
                Dim strError As String = "Error: El reporte requiere parámetros adicionales que no fueron proporcionados o son incorrectos."
                registraLogConeccionyAccion(vg_usuario, "Error en parámetros del reporte: " & ex.Message)
                MessageBox.Show(strError, "Error en Reporte", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            Catch ex As Exception
                Dim strError As String = "Error al establecer parámetros del reporte: " & ex.Message
                registraLogConeccionyAccion(vg_usuario, "Error en parámetros del reporte: " & ex.Message)
                MessageBox.Show(strError, "Error en Reporte", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

            ' Logon is applied after the parameters and before the viewer receives the report.
            Me.SetDBLogonForReport(myConnectionInfo, vg_crystal_reports_reporte_ejecutado)
            Me.CrystalReportViewer1.ReportSource = vg_crystal_reports_reporte_ejecutado

        Catch ex As System.IO.FileNotFoundException

            Dim strError As String = "Error: El archivo del reporte no fue encontrado."
            registraLogConeccionyAccion(vg_usuario, "Archivo de reporte no encontrado: " & ex.Message)
            MessageBox.Show(strError, "Error en Reporte", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            Dim strError As String = "Error inesperado al cargar el reporte: " & ex.Message
            registraLogConeccionyAccion(vg_usuario, "Error inesperado: " & ex.Message)
            MessageBox.Show(strError, "Error en Reporte", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Gives every table in the main report, and in each subreport object listed in
    ''' ReportDefinition.ReportObjects, the same connection info. On failure it logs and throws a
    ''' wrapped exception, which the Load handler's general Catch then shows.
    ''' </summary>
    Private Sub SetDBLogonForReport(myConnectionInfo As ConnectionInfo, myReportDocument As ReportDocument)

        ' Validación de parámetros

        If myConnectionInfo Is Nothing OrElse myReportDocument Is Nothing Then
            Throw New ArgumentException("Los parámetros 'myConnectionInfo' o 'myReportDocument' no pueden ser nulos.")
        End If

        Try
            ' Configurar logon para las tablas del reporte principal

            Dim myTables As CrystalDecisions.CrystalReports.Engine.Tables = myReportDocument.Database.Tables
            For Each myTable As CrystalDecisions.CrystalReports.Engine.Table In myTables
                Dim myTableLogonInfo As TableLogOnInfo

                ' Only ConnectionInfo is replaced on the table's existing logon info; the rest is
                ' kept and applied back.
                myTableLogonInfo = myTable.LogOnInfo
                myTableLogonInfo.ConnectionInfo = myConnectionInfo
                myTable.ApplyLogOnInfo(myTableLogonInfo)

            Next

            'Configurar logon para los subreportes

            For Each mySubrpt As ReportObject In myReportDocument.ReportDefinition.ReportObjects
                ' Defino el subreporte

                If (mySubrpt.Kind = ReportObjectKind.SubreportObject) Then
                    Dim vl_SubreportObject As SubreportObject = CType(mySubrpt, SubreportObject)
                    ' OpenSubreport returns a separate document whose tables do not inherit the
                    ' main report's logon, so they are set one by one.
                    Dim subRepDoc As ReportDocument = vl_SubreportObject.OpenSubreport(vl_SubreportObject.SubreportName)

                    Dim mySubrptTables As CrystalDecisions.CrystalReports.Engine.Tables = subRepDoc.Database.Tables
                    For Each myTable As CrystalDecisions.CrystalReports.Engine.Table In mySubrptTables
                        Dim myTableLogonInfo As TableLogOnInfo

                        myTableLogonInfo = myTable.LogOnInfo
                        myTableLogonInfo.ConnectionInfo = myConnectionInfo
                        myTable.ApplyLogOnInfo(myTableLogonInfo)

                    Next

                End If
            Next
        Catch ex As Exception
            Dim strError As String = "Método SetDBLogonForReport " & ex.Message

            'Registrando los errores generados

            registraLogConeccionyAccion(vg_usuario, strError)
            Throw New Exception("No se ha podido conectar al reporte con las credenciales actuales, contacte al administrador!" & vbNewLine, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Clears the global only if it still points to this form's document, so a report loaded later
    ''' by another viewer is left alone. The document is closed before it is disposed.
    ''' </summary>
    Private Sub CrystalReportViewer1_Disposed(sender As Object, e As EventArgs) Handles CrystalReportViewer1.Disposed
        Try
            ' Liberar el reporte y su viewer al cerrar el formulario
            If v_reporte_documento IsNot Nothing Then
                If vg_crystal_reports_reporte_ejecutado Is v_reporte_documento Then
                    vg_crystal_reports_reporte_ejecutado = Nothing
                End If
                v_reporte_documento.Close()
                v_reporte_documento.Dispose()
                v_reporte_documento = Nothing
            End If

            ' Disposes the viewer and sets the field to Nothing. Any exception in this cleanup is
            ' swallowed by the empty Catch.
            If CrystalReportViewer1 IsNot Nothing Then
                CrystalReportViewer1.Dispose()
                CrystalReportViewer1 = Nothing
            End If
        Catch ex As Exception
            ' Manejar excepciones relacionadas con la liberación de recursos
            ' Evitar que el programa principal quede inestable
        End Try
    End Sub

    ''' <summary>
    ''' Rescales the controls using the state FindAllControls recorded in the Load handler.
    ''' </summary>
    Private Sub frmvisualizadorReportesCrystalReports_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize

        oRedimensionarP360.ResizeAllControls(Me)

    End Sub

End Class
