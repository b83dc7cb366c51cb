' A user control that loads the registered dashboards from a database view in their ORDEN order
' and fills two controls that stay aligned by position: an image list box with small logos, names,
' URIs and a detail/type tag, and an image slider with the large logos. Picking an item in either
' control moves the other to the same index. It also refreshes the caption labels, the global URI
' and the current dashboard type. A double-click on the slider runs
' EjecutarDashboardSeleccionadoAsync, which reads the slider's index, stores the chosen name and
' URI in the module globals vg_nombreDashboardaEjecutar and vg_URIDashboardaEjecutar, logs the
' action and opens the form that matches the item's type.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports Seguridad.Encriptamiento.Utilidades
Imports Pharma360.Module_CapaAccesoDatos
Imports Pharma360.Module_rutinasGlobalesPharma360
Imports Pharma360.Module_VariablesGlobalesP360
Imports System.Data.SqlClient
Imports System.IO
Imports System.Resources
Imports DevExpress.XtraBars.Navigation
Imports System.Windows.Forms
Imports Pharma360.Module_ClasesP360

Public Class UserControlSliderDashboards
    ''' <summary>
    ''' Slider position captured when a dashboard is run; it is used to index the list box, so both
    ''' controls must hold the same number of items in the same order.
    ''' </summary>
    Private v_indiceSeleccionadoDesdeSlider As Integer
    ''' <summary>
    ''' Type of the current selection. It is overwritten from the item tag on every selection and
    ''' again before running, and it decides which form EjecutarDashboardSeleccionadoAsync opens.
    ''' </summary>
    Private v_tipoDashboardP360BI As String = "P360_DASHBOARD"

    ''' <summary>
    ''' Exposes the current type. A value set here is replaced by the item's tag type when
    ''' EjecutarDashboardSeleccionadoAsync runs, as long as the tag is present.
    ''' </summary>
    Public Property myTipoDashboard As String
        Get
            Return v_tipoDashboardP360BI
        End Get
        Set(value As String)
            v_tipoDashboardP360BI = value
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes the module-wide global, not a field of this control, so every holder of
    ''' that global sees the change.
    ''' </summary>
    Public Property myNombreDashboardaEjecutar As String
        Get
            Return vg_nombreDashboardaEjecutar
        End Get
        Set(value As String)
            vg_nombreDashboardaEjecutar = value
        End Set
    End Property

    ''' <summary>
    ''' Backed by the same global URI that the selection handlers and the run method overwrite.
    ''' </summary>
    Public Property myURIDashboardaEjecutar As String
        Get
            Return vg_URIDashboardaEjecutar
        End Get
        Set(value As String)
            vg_URIDashboardaEjecutar = value
        End Set
    End Property

    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.preparaInformacion()

    End Sub

    ''' <summary>
    ''' Rebuilds both controls from the database. Both are cleared first, then one list item and one
    ''' slider image are added per row, so list index i and slider image i describe the same
    ''' dashboard. When the query returns no rows, both controls stay empty.
    ''' </summary>
    Private Sub preparaInformacion()
        Dim v_nombreDashboard As String = ""
        Dim v_nombreLogoDashboard As String = ""
        Dim v_nombreLogoDashboardSmall As String = ""
        Dim v_detalleDashboard As String = ""
        Dim v_urlDashboard As String = ""
        Dim v_tipoDashboard As String = ""
        Dim indice As Integer = 0

        Try
            ImageSliderDashboardsP360.Images.Clear()
            ImageListBoxControlDashboardsP360.Items.Clear()

            'Recupera los dashboard de P360 registrados...ordenados por la columna ORDEN ASC
            Dim query = "SELECT DASHBOARD_URI, DASHBOARD_NOMBRE, DASHBOARD_DETALLE, LOGO_SMALL, LOGO, TIPO, REPLACE(REPLACE(DASHBOARD_URI, 'https://p360-media.galteria.com/dashboardsP360/', ''), '.xml', '') AS NOMBREARCHIVODASHBOARD FROM DASHBOARDS.V_DASHBOARDS_P360 ORDER BY ORDEN ASC"

            ' The query also returns NOMBREARCHIVODASHBOARD, the URI with its fixed prefix and
            ' ".xml" stripped. That base name is used below to look up fallback logos in the
            ' project resources.
            Dim data_QueryDashboardP360 As DataTable = ObtieneDatosComoDataSource(query)

            If data_QueryDashboardP360.Rows.Count >= 1 Then
                For Each row As DataRow In data_QueryDashboardP360.Rows

                    Dim logoDashboardSmall_Bytes() As Byte = Nothing
                    Dim objImageSmall As Image
                    Dim logoDashboard_Bytes() As Byte = Nothing
                    Dim objImage As Image


                    v_nombreDashboard = row("DASHBOARD_NOMBRE").ToString()
                    ' Resource names are built from the base name, so a base name of "abc" looks
                    ' for "abc_Screen_Small" for the small logo and for "abc" plus the large-logo
                    ' suffix for the large one.
                    v_nombreLogoDashboard = row("NOMBREARCHIVODASHBOARD").ToString() & "_Galteria_Screen"
                    v_nombreLogoDashboardSmall = row("NOMBREARCHIVODASHBOARD").ToString() & "_Screen_Small"
                    v_urlDashboard = row("DASHBOARD_URI").ToString()
                    v_detalleDashboard = row("DASHBOARD_DETALLE").ToString()
                    v_tipoDashboard = row("TIPO").ToString()

                    'Imagen Small
                    If Not IsDBNull(row("LOGO_SMALL")) Then
                        ' The LOGO_SMALL column is expected to hold raw image bytes, because they
                        ' are decoded with Image.FromStream below.
                        logoDashboardSmall_Bytes = row("LOGO_SMALL")
                    Else
                        logoDashboardSmall_Bytes = Nothing
                    End If

                    ' Logo priority is database bytes first, then a named resource, then a generic
                    ' image from ImageListLogosTipo. Either way the small logo ends up resized to
                    ' 32×32.
                    If Not IsNothing(logoDashboardSmall_Bytes) Then
                        Dim ms_smallLogo As New System.IO.MemoryStream(logoDashboardSmall_Bytes)
                        objImageSmall = Image.FromStream(ms_smallLogo)
                        'redimensionaImagen
                        Dim tamanioPictureBox_small As New Size(32, 32)
                        objImageSmall = redimensionarImagenP360(objImageSmall, tamanioPictureBox_small)

                    Else
                        If IsNothing(My.Resources.ResourceManager.GetObject(v_nombreLogoDashboardSmall)) Then
                            ' Index 0 of ImageListLogosTipo is the generic small logo and index 1
                            ' is the generic large one, so that image list needs at least two
                            ' images.
                            objImageSmall = ImageListLogosTipo.Images(0)
                        Else
                            objImageSmall = CType(My.Resources.ResourceManager.GetObject(v_nombreLogoDashboardSmall), Image)
                        End If

                        Dim tamanioPictureBox_small As New Size(32, 32)
                        objImageSmall = redimensionarImagenP360(objImageSmall, tamanioPictureBox_small)

                    End If

                    'Imagen grande para slider
                    If Not IsDBNull(row("LOGO")) Then
                        logoDashboard_Bytes = row("LOGO")
                    Else
                        logoDashboard_Bytes = Nothing
                    End If

                    ' The large slider image is used at its original size. Only the small list
                    ' icon goes through redimensionarImagenP360.
                    If Not IsNothing(logoDashboard_Bytes) Then
                        Dim ms_LogoDashboard As New System.IO.MemoryStream(logoDashboard_Bytes)
                        objImage = Image.FromStream(ms_LogoDashboard)
                    Else
                        If IsNothing(My.Resources.ResourceManager.GetObject(v_nombreLogoDashboard)) Then
                            objImage = ImageListLogosTipo.Images(1)
                        Else
                            objImage = CType(My.Resources.ResourceManager.GetObject(v_nombreLogoDashboard), Image)
                        End If
                    End If

                    ' Because the collection was cleared and indice starts at 0 and rises once per
                    ' row, Items(indice) is always the item just added.
                    ImageListBoxControlDashboardsP360.Items.Add(objImageSmall, indice)
                    ImageListBoxControlDashboardsP360.Items(indice).ImageOptions.Image = objImageSmall
                    ImageListBoxControlDashboardsP360.Items(indice).Description = v_nombreDashboard
                    ImageListBoxControlDashboardsP360.Items(indice).Value = v_urlDashboard
                    ' The tag carries the detail text and type string that the selection handlers
                    ' and the run method read back later.
                    ImageListBoxControlDashboardsP360.Items(indice).Tag = New entidadDashboardsTAG(v_detalleDashboard, v_tipoDashboard)

                    ' Added in the same iteration as the list item, which keeps the slider and
                    ' list indexes paired.
                    ImageSliderDashboardsP360.Images.Add(objImage)

                    indice = indice + 1

                Next
            End If

        Catch ex As BusinessP360Exception
            ' Business errors show their own message, while other errors go through LeeExcepcion.
            ' In both cases the wait form is closed, and the Finally block closes it again.
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Reloads from the database and discards any current selection in both controls.
    ''' </summary>
    Private Sub btnRefrecar_Click(sender As Object, e As EventArgs) Handles btnRefrecar.Click
        Me.preparaInformacion()
    End Sub

    ''' <summary>
    ''' Moves the slider to the clicked list index. It publishes that item's URI to the global and
    ''' updates the type field and the labels. An exception, for example from an index of -1, leaves
    ''' everything unchanged past the failing step.
    ''' </summary>
    Private Sub ImageListBoxControlDashboardsP360_Click(sender As Object, e As EventArgs) Handles ImageListBoxControlDashboardsP360.Click
        Dim indice As Integer
        Dim v_nombreVistaSeleccionada As String = ""
        Dim v_detalleDashboard As String = ""

        Try

            indice = ImageListBoxControlDashboardsP360.SelectedIndex
            ImageSliderDashboardsP360.CurrentImageIndex = indice

            v_nombreVistaSeleccionada = "Dashboard: " + ImageListBoxControlDashboardsP360.Items(indice).Description
            ' A list item without a Value yields an empty URI instead of throwing.
            vg_URIDashboardaEjecutar = If(IsNothing(ImageListBoxControlDashboardsP360.Items(indice).Value), "", ImageListBoxControlDashboardsP360.Items(indice).Value.ToString())

            Dim entidadTAG = CType(ImageListBoxControlDashboardsP360.Items(indice).Tag, entidadDashboardsTAG)
            If entidadTAG IsNot Nothing Then
                v_detalleDashboard = If(String.IsNullOrEmpty(entidadTAG.detalleDashboard), "", entidadTAG.detalleDashboard)
                v_tipoDashboardP360BI = If(String.IsNullOrEmpty(entidadTAG.tipoDashboard), "", entidadTAG.tipoDashboard)
            End If

            LabelControlNombreDashboardVigente.Text = v_nombreVistaSeleccionada.ToUpper
            LabelControlDescripcionDashboardVigente.Text = v_detalleDashboard

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mirror of the list click handler. It moves the list selection to the slider's new index and
    ''' refreshes the same URI, type and labels.
    ''' </summary>
    Private Sub ImageSliderDashboardsP360_ImageChanged(sender As Object, e As DevExpress.XtraEditors.Controls.ImageChangedEventArgs) Handles ImageSliderDashboardsP360.ImageChanged
        Dim indice As Integer
        Dim v_nombreVistaSeleccionada As String
        Dim v_detalleDashboard As String = ""

        Try
            indice = ImageSliderDashboardsP360.CurrentImageIndex
            ImageListBoxControlDashboardsP360.SelectedIndex = indice

            v_nombreVistaSeleccionada = "Dashboard: " + ImageListBoxControlDashboardsP360.Items(indice).Description
            vg_URIDashboardaEjecutar = If(IsNothing(ImageListBoxControlDashboardsP360.Items(indice).Value), "", ImageListBoxControlDashboardsP360.Items(indice).Value.ToString())

            Dim entidadTAG = CType(ImageListBoxControlDashboardsP360.Items(indice).Tag, entidadDashboardsTAG)
            If entidadTAG IsNot Nothing Then
                v_detalleDashboard = If(String.IsNullOrEmpty(entidadTAG.detalleDashboard), "", entidadTAG.detalleDashboard)
                v_tipoDashboardP360BI = If(String.IsNullOrEmpty(entidadTAG.tipoDashboard), "", entidadTAG.tipoDashboard)
            End If

            LabelControlNombreDashboardVigente.Text = v_nombreVistaSeleccionada.ToUpper
            LabelControlDescripcionDashboardVigente.Text = v_detalleDashboard

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the shared look-and-feel form instance through My.Forms, so repeated clicks reuse that
    ''' instance.
    ''' </summary>
    Private Sub btnPaletaColor_Click(sender As Object, e As EventArgs) Handles btnPaletaColor.Click
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
            My.Forms.frmUCLookandFeelP360.Show()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub SplitContainerControlDashboardsP360_SizeChanged(sender As Object, e As EventArgs) Handles SplitContainerControlDashboardsP360.SizeChanged
        Try
            ' Keeps the left panel at one fifth of the control's width, so a width of 1000 gives a
            ' splitter at 200.
            SplitContainerControlDashboardsP360.SplitterPosition = CInt(Me.Width * 0.2)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The slider index is the source of truth here, not the list selection. The name, URI and type
    ''' are all taken from the list item at that position before dispatching.
    ''' </summary>
    Public Async Function EjecutarDashboardSeleccionadoAsync() As Task
        Dim v_detalleDashboard As String = ""

        Try
            AbrirP360WaitFormAsync(My.Resources.mensaje_estructurandoDashboardP360)
            v_indiceSeleccionadoDesdeSlider = ImageSliderDashboardsP360.CurrentImageIndex
            vg_nombreDashboardaEjecutar = ImageListBoxControlDashboardsP360.Items(v_indiceSeleccionadoDesdeSlider).Description
            ' Unlike the click handlers, this call has no null guard. An item without a Value
            ' throws, and the catch block logs the error and shows it.
            vg_URIDashboardaEjecutar = ImageListBoxControlDashboardsP360.Items(v_indiceSeleccionadoDesdeSlider).Value.ToString()

            Dim entidadTAG = CType(ImageListBoxControlDashboardsP360.Items(v_indiceSeleccionadoDesdeSlider).Tag, entidadDashboardsTAG)
            If entidadTAG IsNot Nothing Then
                v_detalleDashboard = If(String.IsNullOrEmpty(entidadTAG.detalleDashboard), "", entidadTAG.detalleDashboard)
                v_tipoDashboardP360BI = If(String.IsNullOrEmpty(entidadTAG.tipoDashboard), "", entidadTAG.tipoDashboard)
            End If

            Console.WriteLine("Indice de imagen seleccionada:" + v_indiceSeleccionadoDesdeSlider.ToString())
            registraLogConeccionyAccion(vg_usuario, "Seleccionó un Dashboard desde el slider para ejecutarlo: " + vg_nombreDashboardaEjecutar + ". URI: " + vg_URIDashboardaEjecutar + "-" + System.Reflection.MethodBase.GetCurrentMethod.Name)

            ' Exactly one of the four type strings opens something. Only P360_DASHBOARD and
            ' P360_FORMULARIO pass the URI on, the latter as a form name. Any other type opens
            ' nothing but is still logged as a success.
            If Me.v_tipoDashboardP360BI = "P360_DASHBOARD" Then
                Dim frmFromDashboardsP360 As New frmDashboardsP360()
                frmFromDashboardsP360.Show(vg_URIDashboardaEjecutar)
            ElseIf Me.v_tipoDashboardP360BI = "P360_DASHBOARD_DESIGNER" Then
                Dim frmFromDashboardDesignerP360 As New frmDashboardDesignerP360()
                frmFromDashboardDesignerP360.Show()
            ElseIf Me.v_tipoDashboardP360BI = "P360_REPORT" Then
                Dim frmFromAnalyticReportBI = New frmAnalyticBI()
                frmFromAnalyticReportBI.ShowAsync()
            ElseIf Me.v_tipoDashboardP360BI = "P360_FORMULARIO" Then
                ShowFormByName(vg_URIDashboardaEjecutar)
            End If

            registraLogConeccionyAccion(vg_usuario, "Ejecutó satisfactoriamente el Dashboard: " & vg_nombreDashboardaEjecutar & ". URI: " & vg_URIDashboardaEjecutar & ". " & System.Reflection.MethodBase.GetCurrentMethod.Name)

            CerrarP360WaitFormAsync()
        Catch ex As Exception
            ' The failure is logged with the URI that was current when the error happened, which
            ' can still be the previous selection if the error occurred before the URI was
            ' assigned.
            cerrarP360WaitForm()
            registraLogConeccionyAccion(vg_usuario, "ImageSliderDashboardsP360_Click: Error en ejecución de dashboard: " & vg_URIDashboardaEjecutar & ". Error: " & ex.Message)
            despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Function

    ''' <summary>
    ''' Runs the selected slider item. Exceptions are already handled inside the awaited method, and
    ''' anything that escapes is swallowed here so the async event handler cannot bring down the UI
    ''' thread.
    ''' </summary>
    Private Async Sub ImageSliderDashboardsP360_DoubleClick(sender As Object, e As EventArgs) Handles ImageSliderDashboardsP360.DoubleClick
        Try
            Await EjecutarDashboardSeleccionadoAsync()

        Catch ex As Exception

        End Try

    End Sub

End Class
