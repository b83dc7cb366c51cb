''' <summary>
''' Lists, for one province and one sales representative in a given year and month, the populations
''' returned by a stored procedure, and lets the user refresh and print them. The Show overload
''' stores its six arguments in fields, fills the dataset through the table adapter, and sets the
''' grid caption and the shared CorporateMsg and ReportTitle values before displaying the form.
''' Refresh reruns the same fill from those fields, so Show must run first. Printing checks a
''' permission, logs the action and builds a preview whose marginal header and footer handlers draw
''' the logo, ReportTitle, page numbers, print time and CorporateMsg. Load and Resize hand the form
''' to one shared resizer object.
''' </summary>
Public Class frmColaboradoresxPoblacionNoAsociados
    ''' <summary>
    ''' Query parameters set by Show and read again by btnRefrescar_Click; all are strings and go to
    ''' the table adapter as they are.
    ''' </summary>
    Public v_Provincia As String
    Public v_cod_colab As String
    Public v_descProvincia As String
    Public v_descColaborador As String
    Public v_anio As String
    Public v_mes As String
    ''' <summary>
    ''' Caption text that Show builds; it is also copied into CorporateMsg for the print footer.
    ''' </summary>
    Dim v_MensajeReporte As String
    Dim v_TituloReporte As String
    ''' <summary>
    ''' One instance serves both the Load and the Resize handlers.
    ''' </summary>
    Dim oRedimensionarP360 As New Module_ClasesP360.RedimensionarP360

    ''' <summary>
    ''' Use this overload rather than the plain Show, because the fields it sets are the only source
    ''' of the refresh query's parameters.
    ''' </summary>
    Public Overloads Sub Show(Provincia As String, cod_colab As String, descProvincia As String, descColaborador As String, anio As String, mes As String)

        Try

            v_Provincia = Provincia
            v_cod_colab = cod_colab
            v_descProvincia = descProvincia
            v_descColaborador = descColaborador
            v_anio = anio
            v_mes = mes


            ' A failed fill is reported here but does not stop the form from opening, so the user
            ' still gets a window and can retry with Refresh.
            Try
                Me.SP_GetPoblacionesNoAsociadasxProvinciaTableAdapter.Fill(Me.RepsxPoblacionNoAsocDataSet.SP_GetPoblacionesNoAsociadasxProvincia, v_Provincia, v_cod_colab, v_anio, v_mes)
                ' ToString on a Nothing description throws, and the caption and print texts then
                ' keep their previous values.
                v_MensajeReporte = "Poblaciones 'asociadas y no asociadas' en : " & v_descProvincia.ToString & " para: " & v_descColaborador.ToString
                v_TituloReporte = "Poblaciones de la Provincia 'asociadas y no asociadas' al Representante-" & vg_laboratorio_implementacion
                Me.Label_TituloGridenForm.Text = v_MensajeReporte
                ' CorporateMsg and ReportTitle are read later by the footer and header handlers
                ' while the print document is being built.
                CorporateMsg = v_MensajeReporte
                ReportTitle = v_TituloReporte
            Catch ex As Exception
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End Try


            ' The form is shown only after the fill, so it opens with the grid already populated,
            ' and DoEvents lets it paint at once.
            MyBase.Show()
            Application.DoEvents()

        Catch ex As Exception

            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally

            ' Closes the wait form on every exit path, whether the form opened or not.
            cerrarP360WaitForm()

        End Try


    End Sub


    Private Sub GridControl_PoblacionesNoasociadas_Click(sender As Object, e As EventArgs) Handles GridControl_PoblacionesNoasociadas.Click
        ' GetDataRow returns Nothing when the focused handle is not a data row, for example on an
        ' empty grid, and the handler then leaves.
        Dim v_Data As DataRow = Me.GridViewPoblacionesNoasociadas.GetDataRow(Me.GridViewPoblacionesNoasociadas.FocusedRowHandle)
        If v_Data Is Nothing Then Exit Sub
        ' The first column of the row is read as the population code.
        Dim v_cod_poblacion As String = v_Data.Item(0)

    End Sub

    Private Sub btnRefrescar_Click(sender As Object, e As EventArgs) Handles btnRefrescar.Click
        Try

            ' Uses the fields stored by Show, so a refresh repeats exactly the province,
            ' representative, year and month first shown.
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            ''datos del mes, año y representante según lo seleccionado en los parametros de entrada
            Me.SP_GetPoblacionesNoAsociadasxProvinciaTableAdapter.Fill(Me.RepsxPoblacionNoAsocDataSet.SP_GetPoblacionesNoAsociadasxProvincia, v_Provincia, v_cod_colab, v_anio, v_mes)


            cerrarP360WaitForm()

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally
            cerrarP360WaitForm()

        End Try

    End Sub

    Private Sub btnimpPoblacionesNoasociadas_CheckedChanged(sender As Object, e As EventArgs) Handles btnimpPoblacionesNoasociadas.CheckedChanged

        Try

            ' Without the permission, nothing is logged and no preview is built; only the alert
            ' below appears.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                ' The action is logged before the document is built, so an attempt is recorded
                ' even if the preview later fails.
                registraLogConeccionyAccion(vg_usuario, "Impresión cubo o dashboard: Poblaciones asociadas y no asociadas de la Fuerza de Ventas")

                ' Building the document raises the marginal header and footer handlers below,
                ' which draw ReportTitle and CorporateMsg as Show last set them.
                PrintableComponentLink_GridControl_PoblacionesNoasociadas.CreateDocument()

                PrintableComponentLink_GridControl_PoblacionesNoasociadas.ShowPreview()

                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally
            ' Runs even when permission was denied, when no wait form was opened by this handler.
            cerrarP360WaitForm()

        End Try


    End Sub

    ''' <summary>
    ''' The logo is drawn at the top-left corner and the title 50 units down. A failure is shown in a
    ''' message box, and the header stays partial or empty.
    ''' </summary>
    Private Sub PrintableComponentLink_GridControl_PoblacionesNoasociadas_CreateMarginalHeaderArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLink_GridControl_PoblacionesNoasociadas.CreateMarginalHeaderArea
        Dim brickGraph As DevExpress.XtraPrinting.TextBrick = Nothing
        Dim pbLogo As DevExpress.XtraReports.UI.XRPictureBox = Nothing
        Dim TextDimensions, LogoDimensions As Drawing.RectangleF
        Dim TextSize, LogoSize As Drawing.Size

        LogoDimensions = New Drawing.RectangleF()
        LogoDimensions = New Drawing.RectangleF()
        LogoSize = New Drawing.Size()
        TextSize = New Drawing.Size()
        ' The title is centred by subtracting half its padded width from half the page width; with
        ' a 700 page width and a 380 measured title, padding gives 400 and x is 350 - 200 = 150.
        Try

            ''Logo empresa
            pbLogo = LogoEmpresaBrick()
            LogoDimensions = New Drawing.RectangleF(New Drawing.PointF(0, 0), pbLogo.SizeF)
            e.Graph.DrawPageImage(pbLogo.Image, LogoDimensions, DevExpress.XtraPrinting.BorderSide.None, pbLogo.BackColor)

            ''Títutlo
            If Not String.IsNullOrEmpty(ReportTitle) Then
                ' Measure the size of the text to print. 
                TextSize = e.Graph.MeasureString(ReportTitle).ToSize()
                'Add default text indents to the text size. 
                TextSize.Width = TextSize.Width + 20
                'Calculate the position of the text. 
                TextDimensions = New Drawing.RectangleF(New Drawing.PointF(((e.Graph.ClientPageSize.Width / 2) - (TextSize.Width / 2)), 50), TextSize)
                ' Draw the text. 
                brickGraph = e.Graph.DrawString(ReportTitle, e.Graph.ForeColor, TextDimensions, DevExpress.XtraPrinting.BorderSide.None)

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    Private Sub PrintableComponentLink_GridControl_PoblacionesNoasociadas_CreateMarginalFooterArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLink_GridControl_PoblacionesNoasociadas.CreateMarginalFooterArea
        Try
            Dim pi As DevExpress.XtraPrinting.PageInfoBrick
            Dim brickGraph As DevExpress.XtraPrinting.TextBrick
            Dim TextDimensions As Drawing.RectangleF
            Dim TextSize As Drawing.Size
            Dim pi_numeroPagina As New DevExpress.XtraPrinting.PageInfoBrick()
            ' Measuring the text for page 100 of 100 reserves room for page numbers of up to three
            ' digits.
            TextSize = e.Graph.MeasureString(String.Format("Page {0} of {1}", 100, 100)).ToSize
            TextDimensions = New Drawing.RectangleF(New Drawing.PointF(0, 0), TextSize)
            ' NumberOfTotal fills {0} with the current page and {1} with the page count when each
            ' page is rendered, at the left of the footer.
            pi = e.Graph.DrawPageInfo(DevExpress.XtraPrinting.PageInfo.NumberOfTotal, "Page {0} of {1}", e.Graph.ForeColor, TextDimensions, DevExpress.XtraPrinting.BorderSide.None)
            TextSize = e.Graph.MeasureString(String.Format("Impreso: {0:F}M", DateTime.Now)).ToSize()
            ' The print time is centred the same way as the title; with a 700 page width and a 200
            ' measured text, x is 350 - 100 = 250.
            TextDimensions = New Drawing.RectangleF(New System.Drawing.PointF(((e.Graph.ClientPageSize.Width / 2) - (TextSize.Width / 2)), 0), TextSize)
            ' The DateTime page info applies the F format (full date and long time) to the print
            ' time.
            pi = e.Graph.DrawPageInfo(DevExpress.XtraPrinting.PageInfo.DateTime, "Impreso : {0:F}", e.Graph.ForeColor, TextDimensions, DevExpress.XtraPrinting.BorderSide.None)


            'Nota de pie
            If Not String.IsNullOrEmpty(CorporateMsg) Then
                ' Measure the size of the text to print. 
                TextSize = e.Graph.MeasureString(CorporateMsg).ToSize()
                'Add default text indents to the text size. 
                TextSize.Width = TextSize.Width + 20
                'Calculate the position of the text. 
                TextDimensions = New Drawing.RectangleF(New Drawing.PointF(0, 20), TextSize)
                ' Draw the text. 
                brickGraph = e.Graph.DrawString(CorporateMsg, e.Graph.ForeColor, TextDimensions, DevExpress.XtraPrinting.BorderSide.None)

            End If




        Catch ex As Exception
            MsgBox(ex)
        End Try
    End Sub


    Private Sub frmColaboradoresxPoblacionNoAsociados_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Runs once, before any Resize event for this form reaches ResizeAllControls.
        oRedimensionarP360.FindAllControls(Me)
    End Sub

    Private Sub frmColaboradoresxPoblacionNoAsociados_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Uses the same resizer instance that Load gave the form to.
        oRedimensionarP360.ResizeAllControls(Me)
    End Sub

End Class
