' Shows, for one collaborator, province, year and month, the grid of bricks returned by a
' stored-procedure table adapter, and prints that grid with a custom header and footer. Show
' stores the filter values, builds the caption and report title, fills the dataset and then
' displays the form. The refresh button refills the grid from those stored values. The print
' button checks a permission, then builds and previews the document. Building the document
' triggers the header and footer handlers, which read the ReportTitle and CorporateMsg values that
' Show set.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI

Public Class frmColaboradoresxBrickxSegmentoNoAsociados
    ''' <summary>
    ''' These filter fields are assigned only in Show. Refresh reuses them, so the form must be
    ''' opened through the parameterised Show and not the base one.
    ''' </summary>
    Dim v_Provincia As String
    Dim v_cod_colab As String
    Dim v_descProvincia As String
    Dim v_descColaborador As String
    Dim v_anio As String
    Dim v_mes As String
    Dim v_MensajeReporte As String
    Dim v_TituloReporte As String
    ''' <summary>
    ''' Load has the resizer record the controls, and every Resize then rescales them through it.
    ''' </summary>
    Dim oRedimensionarP360 As New RedimensionarP360
    ''' <summary>
    ''' Shadows hides the parameterless base Show, so callers must supply the filter. The caption
    ''' places the collaborator code in parentheses, followed by year and month joined by a hyphen.
    ''' </summary>
    Public Shadows Sub Show(Provincia As String, cod_colab As String, descProvincia As String, descColaborador As String, anio As String, mes As String)
        v_Provincia = Provincia
        v_cod_colab = cod_colab
        v_descProvincia = descProvincia
        v_descColaborador = descColaborador
        v_anio = anio
        v_mes = mes
        v_MensajeReporte = "Bloques territoriales en: " & v_descProvincia.ToString & " para: " & v_descColaborador.ToString & "(" & v_cod_colab & ") " & v_anio & "-" & v_mes
        v_TituloReporte = "Reporte de asignaciones de Bloques territoriales-" & vg_laboratorio_implementacion

        ' CorporateMsg and ReportTitle are read later by the footer and header handlers, so they
        ' must be set here before any print.
        Label_TituloGridenForm.Text = v_MensajeReporte
        CorporateMsg = v_MensajeReporte
        ReportTitle = v_TituloReporte
        ' If the fill fails, the error is shown as an alert, but the form still opens, with
        ' whatever rows the dataset already held.
        Try
            SP_GetBricksAsociadosyNoAsociadosxColaboradorTableAdapter.Fill(DS_SP_GetBricksAsociadosyNoAsociadosxColaborador.SP_GetBricksAsociadosyNoAsociadosxColaborador, v_Provincia, v_cod_colab, v_anio, v_mes)
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
        ' DoEvents lets the newly shown form paint before control returns to the caller.
        MyBase.Show()
        Application.DoEvents()

    End Sub

    Private Sub PrintableComponentLink_AsociacionesdeBricksxRep_CreateMarginalHeaderArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink_AsociacionesdeBricksxRep.CreateMarginalHeaderArea
        Dim strTitle As TextBrick = Nothing
        Dim imagen As DevExpress.XtraReports.UI.XRPictureBox = Nothing
        Dim rec As New RectangleF
        Dim size As New Size
        Try
            ' The logo is drawn at the top-left corner of the header at its own size.
            imagen = LogoEmpresaBrick()
            rec = New RectangleF(New PointF(0, 0), imagen.SizeF)
            e.Graph.DrawPageImage(imagen.Image, rec, DevExpress.XtraPrinting.BorderSide.None, imagen.BackColor)
            If Not String.IsNullOrEmpty(ReportTitle) Then
                size = e.Graph.MeasureString(ReportTitle).ToSize()
                ' Twenty units of padding keep the measured text from being clipped. For example,
                ' on a 600-wide page a 180-wide title becomes 200 wide, so x = 300 − 100 = 200 and
                ' the title sits centred at y = 50.
                size.Width += 20
                rec = New RectangleF(New PointF(e.Graph.ClientPageSize.Width / 2 - size.Width / 2, 50), size)
                strTitle = e.Graph.DrawString(ReportTitle, e.Graph.ForeColor, rec, DevExpress.XtraPrinting.BorderSide.None)
            End If
        Catch oError As Exception
            MsgBox(oError.Message)
        End Try
    End Sub

    Private Sub PrintableComponentLink_AsociacionesdeBricksxRep_CreateMarginalFooterArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink_AsociacionesdeBricksxRep.CreateMarginalFooterArea
        Try
            Dim Pageinfo As DevExpress.XtraPrinting.PageInfoBrick
            Dim strCorpMsg As TextBrick
            ' Measuring the sample "Page 100 of 100" reserves enough width for page counts of up
            ' to three digits. The box is placed at the left edge of the footer's first row.
            Dim size As Size = e.Graph.MeasureString(String.Format("Page {0} of {1}", 100, 100)).ToSize()
            Dim rec As New RectangleF(New PointF(0, 0), size)

            Pageinfo = e.Graph.DrawPageInfo(DevExpress.XtraPrinting.PageInfo.NumberOfTotal, "Page {0} of {1}", e.Graph.ForeColor, rec, DevExpress.XtraPrinting.BorderSide.None)
            ' The printed-date box is centred on the same top row as the page number.
            size = e.Graph.MeasureString(String.Format("Impreso: {0:F}M", DateTime.Now)).ToSize()
            rec = New RectangleF(New PointF(e.Graph.ClientPageSize.Width / 2 - size.Width / 2, 0), size)
            Pageinfo = e.Graph.DrawPageInfo(DevExpress.XtraPrinting.PageInfo.DateTime, "Impreso : {0:F}", e.Graph.ForeColor, rec, DevExpress.XtraPrinting.BorderSide.None)
            If Not String.IsNullOrEmpty(CorporateMsg) Then
                size = e.Graph.MeasureString(CorporateMsg).ToSize()
                size.Width += 20
                ' At y = 20 the corporate message sits left-aligned below the page-number and date
                ' row.
                rec = New RectangleF(New PointF(0, 20), size)
                strCorpMsg = e.Graph.DrawString(CorporateMsg, e.Graph.ForeColor, rec, DevExpress.XtraPrinting.BorderSide.None)
            End If
        Catch oError As Exception
            MsgBox(oError)
        End Try

    End Sub

    ''' <summary>
    ''' The wait form is closed on success, in the error branch and again in Finally, so it never
    ''' stays open after a failed fill.
    ''' </summary>
    Private Sub btnRefrescar_Click(sender As Object, e As EventArgs) Handles btnRefrescar.Click
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
            SP_GetBricksAsociadosyNoAsociadosxColaboradorTableAdapter.Fill(DS_SP_GetBricksAsociadosyNoAsociadosxColaborador.SP_GetBricksAsociadosyNoAsociadosxColaborador, v_Provincia, v_cod_colab, v_anio, v_mes)
            cerrarP360WaitForm()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub frmColaboradoresxBrickxSegmentoNoAsociados_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            oRedimensionarP360.FindAllControls(Me)
            ' Opening the form is written to the connection and action log under the current user.
            registraLogConeccionyAccion(vg_usuario, "Configuración Brick x Representante no asociado")
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' The handler runs on every change of the checked state.
    ''' </summary>
    Private Sub btnimpAsociacionesyNABricks_CheckedChanged_1(sender As Object, e As EventArgs) Handles btnimpAsociacionesyNABricks.CheckedChanged
        Try
            ' Users without this permission get an alert, and no document is built.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                registraLogConeccionyAccion(vg_usuario, "Impresión cubo o dashboard: Asociaciones de Bricks x Representantes")
                ' CreateDocument builds the pages and raises the header and footer events, so the
                ' preview shows the title and footer text.
                PrintableComponentLink_AsociacionesdeBricksxRep.CreateDocument()
                PrintableComponentLink_AsociacionesdeBricksxRep.ShowPreview()
                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub frmColaboradoresxBrickxSegmentoNoAsociados_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        oRedimensionarP360.ResizeAllControls(Me)
    End Sub
End Class
