' Shows a grid of medical-file rows for one version, a side list with one item for each distinct
' file version, a print preview of the grid, and a command that makes the selected version the
' current one. On load the form sizes and centres itself, fills both datasets for the version in
' v_fichero_medico_version_vigente, and then builds the list from the V_FICHERO rows. Clicking a
' list item stores its code in v_fichero_medico_version_seleccionado and reloads the grid for it.
' v_fichero_medico_version_mostrada follows whatever the grid holds, and the print header reads
' it. The set-current command needs both version fields above zero; it saves the change, reloads
' the grid and rebuilds the list.
Imports DevExpress.XtraEditors.Mask
Imports System.Security
Imports Seguridad
Imports DevExpress.XtraReports.UI
Imports DevExpress.Dashboard
Imports DevExpress.DashboardCommon
Imports DevExpress.DashboardWin
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars.Navigation

Public Class frmGestionFicherosPanelyCiclos
    ''' <summary>
    ''' Copied from the global when the form instance is created. Within this form, only the
    ''' set-current handler changes it.
    ''' </summary>
    Dim v_fichero_medico_version_vigente As Integer = vg_codigo_fichero_medico_version_vigente
    Dim v_MensajeReporte As String
    Dim v_TituloReporte As String
    ''' <summary>
    ''' Stays 0, the Integer default, until a list item is clicked, and while it is 0 the
    ''' set-current command refuses to act.
    ''' </summary>
    Dim v_fichero_medico_version_seleccionado As Integer
    ''' <summary>
    ''' Updated only after FillByPeriodo returns, so if a load throws it still names the version
    ''' that was there before.
    ''' </summary>
    Dim v_fichero_medico_version_mostrada As Integer

    ''' <summary>
    ''' With permission, this only shows the wait form, refocuses the form and closes the wait form.
    ''' The Finally closes the wait form again, so closing happens on every path, even after it was
    ''' already closed.
    ''' </summary>
    Private Sub btnRefreshFicheroMedico_Click(sender As Object, e As EventArgs)
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                Call abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()
                Call cerrarP360WaitForm()
            Else
                Call despliegaAlertaP360yMessageBox(Me,
                                                    RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                                                    RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"),
                                                    String.Empty,
                                                    "Alerta")
            End If
        Catch ex As Exception
            Call cerrarP360WaitForm()
            Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            Call cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Footer text is the pivot title, the global laboratory value and the web resource, joined by
    ''' " - ".
    ''' </summary>
    Private Sub PrintableComponentLinkGridControl_FicheroPanelMedico_CreateMarginalFooterArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLinkGridControl_FicheroPanelMedico.CreateMarginalFooterArea
        v_MensajeReporte = My.Resources.recurso_titulo_Pivot_FicheroAsignado & " - " & vg_laboratorio_implementacion & " - " & My.Resources.recurso_Galteria_paginaWebGalteria
        Call CreaPiepaginaReportePivots(v_MensajeReporte, e)
    End Sub

    Private Sub PrintableComponentLinkGridControl_FicheroPanelMedico_CreateMarginalHeaderArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLinkGridControl_FicheroPanelMedico.CreateMarginalHeaderArea
        ' The header shows the version loaded in the grid.
        v_TituloReporte = My.Resources.recurso_titulo_Pivot_FicheroAsignado & " Versión: " & v_fichero_medico_version_mostrada & " - " & vg_laboratorio_implementacion
        Call CreaCabeceraReportePivots(v_TituloReporte, e)
    End Sub

    ''' <summary>
    ''' Sizing runs first, then the data load. The list is built last because it reads
    ''' DS_V_FICHEROS.V_FICHERO, which cargainicialDatosformulario fills. That method catches its
    ''' own errors, so the Catch blocks here mostly see failures from sizing or list building.
    ''' </summary>
    Private Sub frmGestionFicherosPanelyCiclos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Call centrarPosicionFormulario()
            Call cargainicialDatosformulario()
            Call CrearBotonesVersionesFicherosHistoricos(Me.DS_V_FICHEROS.V_FICHERO)

        Catch ex As SqlClient.SqlException
            Call cerrarP360WaitForm()
            Call gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex.Number, ex.Message, ex.Procedure)
        Catch ex As BusinessP360Exception
            Call cerrarP360WaitForm()
            Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            Call cerrarP360WaitForm()
            Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            Call cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Adds one accordion item and one separator for each distinct (code, display name) pair,
    ''' newest valido_desde first. It only appends and never clears, so the refresh and set-current
    ''' handlers clear Elements before calling it. If several rows share the same code and name,
    ''' only the first in sort order creates an item, and that row's vigente value decides its
    ''' colour.
    ''' </summary>
    Private Sub CrearBotonesVersionesFicherosHistoricos(ByVal dataTable As DataTable)

        ' Usar un HashSet para almacenar los pares únicos (cod_fichero, nombre_completo)
        Dim uniqueFicheros As New HashSet(Of Tuple(Of String, String))()

        ' Crear una vista de datos ordenada por 'valido_desde' en orden descendente
        Dim filasOrdenadasDataView As New DataView(dataTable)
        ' A descending sort puts the most recent versions at the top of the list.
        filasOrdenadasDataView.Sort = "valido_desde DESC"

        ' Recorremos cada fila de la vista ordenada y creamos el botón
        For Each rowView As DataRowView In filasOrdenadasDataView
            Dim row As DataRow = rowView.Row
            Dim codFichero As String = row("cod_fichero").ToString()
            ' The display name adds the code in brackets, for example nombre "Ciclo A" with
            ' cod_fichero 12 gives "Ciclo A [12]". That name is also half of the uniqueness key.
            Dim nombreCompleto As String = row("nombre").ToString() & " [" & codFichero & "]"

            ' Verificar si la columna 'vigente' es DbNull antes de convertir a Boolean
            Dim esVigente As Boolean = False
            ' A null vigente counts as not current, so the item gets no Tomato background.
            If Not IsDBNull(row("vigente")) Then
                esVigente = Convert.ToBoolean(row("vigente"))
            End If

            ' Crear una tupla para almacenar el par único
            Dim ficheroTuple As New Tuple(Of String, String)(codFichero, nombreCompleto)

            ' Verificamos si ya se ha añadido este fichero anteriormente
            If Not uniqueFicheros.Contains(ficheroTuple) Then
                ' Si no está en la lista, lo añadimos
                uniqueFicheros.Add(ficheroTuple)

                ' Crear el botón si el fichero no se ha creado previamente
                Dim botonTemporal As New DevExpress.XtraBars.Navigation.AccordionControlElement()
                ' Text shows the display name. The Tag set below holds a (code, vigente) tuple,
                ' which Ficheros_click casts back to restore colours and to get the version to
                ' load.
                botonTemporal.Text = nombreCompleto
                botonTemporal.Style = ElementStyle.Item ' Definido como item para que sea un elemento real en la lista

                ' Asignamos el valor puntual de cod_fichero a cada botón
                botonTemporal.Tag = New Tuple(Of String, Boolean)(codFichero, esVigente)

                ' Asignamos una altura estándar a cada botón
                botonTemporal.Height = 50

                ' Personalizamos el aspecto del texto y el fondo
                botonTemporal.Appearance.Normal.ForeColor = Color.Black
                ' Builds a 9-point bold font from the default appearance's font family, so only
                ' size and weight change.
                botonTemporal.Appearance.Normal.Font = New Font(botonTemporal.Appearance.Default.Font.FontFamily, 9, FontStyle.Bold)

                ' Asignamos color de fondo si es vigente
                If esVigente Then
                    ' Tomato marks the current version. Ficheros_click keeps this colour whenever
                    ' it resets the list.
                    botonTemporal.Appearance.Normal.BackColor = Color.Tomato
                End If

                ' Añadimos el botón al AccordionControlElementListadoFichero
                AccordionControlElementListadoFichero.Elements.Add(botonTemporal)

                ' Asignamos el evento Click
                AddHandler botonTemporal.Click, AddressOf Ficheros_click

                ' Creamos y añadimos un separador para el elemento
                Dim separador = New AccordionControlSeparator()
                separador.Height = 15
                ' A separator follows each item, so the collection holds items and separators
                ' alternately.
                AccordionControlElementListadoFichero.Elements.Add(separador)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Resets the colours of every item, highlights the clicked one, stores its code as the
    ''' selection, reloads the grid for it and shows a confirmation. The Catch is empty, so any
    ''' exception ends the handler without a message.
    ''' </summary>
    Private Sub Ficheros_click(sender As Object, e As EventArgs)

        Try
            ' Restaurar el color original de todos los botones del contenedor AccordionControlElementListadoFichero
            For Each child In AccordionControlElementListadoFichero.Elements
                ' Only accordion elements are recoloured. An element without a tuple Tag gets a
                ' null tagData and falls into the reset branch.
                If TypeOf child Is AccordionControlElement Then
                    Dim childElement As AccordionControlElement = CType(child, AccordionControlElement)

                    ' Obtener el estado vigente del botón a través del Tag
                    Dim tagData As Tuple(Of String, Boolean) = TryCast(childElement.Tag, Tuple(Of String, Boolean))

                    ' Restaurar el color original solo si el botón no es vigente
                    If tagData IsNot Nothing AndAlso tagData.Item2 Then
                        ' Si el botón es vigente, mantener el fondo Tomato
                        childElement.Appearance.Normal.BackColor = Color.Tomato
                    Else
                        ' Si no es vigente, restaurar el fondo original
                        childElement.Appearance.Normal.BackColor = Color.Empty ' Restablece el color por defecto
                    End If

                    ' Every border is cleared, so after the click only the clicked item has the
                    ' CadetBlue border.
                    childElement.Appearance.Normal.BorderColor = Color.Empty ' Restablece el color del borde por defecto
                End If
            Next

            ' The sender is the clicked item. If its Tag is not a (String, Boolean) tuple, the
            ' CType throws and the empty Catch ends the handler.
            Dim Fichero As AccordionControlElement = CType(sender, AccordionControlElement)
            Dim tagPair As Tuple(Of String, Boolean) = CType(Fichero.Tag, Tuple(Of String, Boolean))

            ' Resaltar el botón clicado
            If Not tagPair.Item2 Then
                ' No vigente, Solo cambiar a LightBlue si el botón NO es vigente
                Fichero.Appearance.Normal.BackColor = Color.LightBlue
            End If

            ' The border marks the selection even on the Tomato item, whose background is left
            ' unchanged.
            Fichero.Appearance.Normal.BorderColor = Color.CadetBlue
            Dim botonNombre As String = Fichero.Text
            ' The string code is converted to Integer on assignment, for example "12" becomes 12.
            ' A non-numeric code throws here, before any reload.
            v_fichero_medico_version_seleccionado = tagPair.Item1
            Dim msg As String = "Se presenta la información para el fichero " & botonNombre


            ' Loads the grid for the selected version and also sets
            ' v_fichero_medico_version_mostrada. Load errors are shown inside this call and do not
            ' reach the Catch below.
            Call cargaDatosformularioByCodFichero(v_fichero_medico_version_seleccionado)

            ' The message names the clicked item by its display text.
            Call despliegaAlertaP360(Me,
                                     My.Resources.mensaje_informacionGrabadaexitosamente,
                                     msg,
                                     String.Empty,
                                     My.Resources.Resources.info_icon32)
        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Sizes the form to 95% of the primary screen's width and 80% of its height, then centres it
    ''' there. For example, 1920x1080 gives 1824x864 at location (48,108). Bounds is the whole
    ''' screen, taskbar area included.
    ''' </summary>
    Private Sub centrarPosicionFormulario()

        ' Centrar y mostrar con porcentaje de tamaño
        Dim pantalla As Rectangle = Screen.PrimaryScreen.Bounds
        Dim formWidth As Integer = CInt(pantalla.Width * 0.95)  ' 95% del ancho de la pantalla
        Dim formHeight As Integer = CInt(pantalla.Height * 0.8) ' 80% del alto de la pantalla

        Me.Size = New Size(formWidth, formHeight)

        Dim posicionX As Integer = (pantalla.Width - formWidth) \ 2
        Dim posicionY As Integer = (pantalla.Height - formHeight) \ 2
        Me.StartPosition = FormStartPosition.Manual
        Me.Location = New Point(posicionX, posicionY)

    End Sub

    ''' <summary>
    ''' Refills the version list data and then the grid rows for the given version. Errors are shown
    ''' and swallowed, so callers continue as though the load succeeded. The row count is written
    ''' only to console output.
    ''' </summary>
    Private Sub cargaDatosformularioByCodFichero(ByVal p_fichero_medico_version_vigente As Integer)

        Try
            Call abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            Me.V_FICHEROTableAdapter.Fill(Me.DS_V_FICHEROS.V_FICHERO)
            Me.V_APP_FICHERO_MEDICOTableAdapter.FillByPeriodo(Me.DS_V_APP_FICHERO_MEDICO.V_APP_FICHERO_MEDICO, p_fichero_medico_version_vigente)
            v_fichero_medico_version_mostrada = p_fichero_medico_version_vigente

            Dim registroCount As Integer = Me.DS_V_APP_FICHERO_MEDICO.V_APP_FICHERO_MEDICO.Rows.Count
            Console.WriteLine("Número de registros: " & registroCount)

        Catch ex As Exception
            Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            Call cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Does the same as cargaDatosformularioByCodFichero called with
    ''' v_fichero_medico_version_vigente, so a refresh always shows the current version, not the
    ''' last one clicked.
    ''' </summary>
    Private Sub cargainicialDatosformulario()

        Try
            Call abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            Me.V_FICHEROTableAdapter.Fill(Me.DS_V_FICHEROS.V_FICHERO)
            Me.V_APP_FICHERO_MEDICOTableAdapter.FillByPeriodo(Me.DS_V_APP_FICHERO_MEDICO.V_APP_FICHERO_MEDICO, v_fichero_medico_version_vigente)
            v_fichero_medico_version_mostrada = v_fichero_medico_version_vigente

            Dim registroCount As Integer = Me.DS_V_APP_FICHERO_MEDICO.V_APP_FICHERO_MEDICO.Rows.Count
            Console.WriteLine("Número de registros: " & registroCount)

        Catch ex As Exception
            Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            Call cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' CreateDocument must run before ShowPreview so the preview has pages. The marginal header and
    ''' footer handlers above fire while the document is being built.
    ''' </summary>
    Private Sub BarButtonItemImprimir_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemImprimir.ItemClick
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                Call abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                ' The print action is logged under the global user before the document is built.
                Call registraLogConeccionyAccion(vg_usuario, "Impresión cubo o dashboard: Fichero Medico")
                PrintableComponentLinkGridControl_FicheroPanelMedico.CreateDocument()
                PrintableComponentLinkGridControl_FicheroPanelMedico.ShowPreview()
                Call cerrarP360WaitForm()
            Else
                Call despliegaAlertaP360yMessageBox(Me,
                                                    RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"),
                                                    RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"),
                                                    String.Empty,
                                                    "Alerta")
            End If
        Catch ex As Exception
            Call cerrarP360WaitForm()
            Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            Call cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation, saves the selected version as current, then reloads the grid and the
    ''' list. Business errors show their own message text, and any other error shows the formatted
    ''' exception.
    ''' </summary>
    Private Sub BarButtonItemSetearPeriodoVigente_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemSetearPeriodoVigente.ItemClick

        Try

            ' The check is on both the current version and the selected one.
            If v_fichero_medico_version_vigente > 0 AndAlso v_fichero_medico_version_seleccionado > 0 Then

                ' The prompt shows both version numbers, for example "es 3 ... a la versión 5".
                Dim myresult = MsgBox("La versión vigente del fichero médico para la fuerza de ventas es " & v_fichero_medico_version_vigente & ". ¿Desea establecer como vigente a la versión " & v_fichero_medico_version_seleccionado & "?", MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)

                ' Answering No leaves through Exit Sub, but the Finally still closes the wait
                ' form.
                If myresult = vbYes Then
                    Call abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                    Call registraLogConeccionyAccion(vg_usuario, "Actualizó la versión del fichero médico de " & v_fichero_medico_version_vigente & " a " & v_fichero_medico_version_seleccionado)

                    ' Order matters: the new current version is saved, then remembered, then
                    ' the grid is reloaded (the print header follows it), then V_FICHERO is fetched
                    ' again so the vigente flags change and the list is rebuilt with the new
                    ' Tomato item.
                    Call DB_ActualizarFicheroVigente(v_fichero_medico_version_seleccionado)

                    ' Reached only if the database call did not throw, so a failed save leaves the
                    ' field and the list unchanged.
                    v_fichero_medico_version_vigente = v_fichero_medico_version_seleccionado

                    Call cargaDatosformularioByCodFichero(v_fichero_medico_version_seleccionado)

                    Me.V_FICHEROTableAdapter.Fill(Me.DS_V_FICHEROS.V_FICHERO)
                    ' The list must be cleared first, because
                    ' CrearBotonesVersionesFicherosHistoricos only appends and would otherwise add
                    ' a second copy of every item.
                    AccordionControlElementListadoFichero.Elements.Clear()
                    Call CrearBotonesVersionesFicherosHistoricos(Me.DS_V_FICHEROS.V_FICHERO)

                    Call despliegaAlertaP360(Me,
                                             My.Resources.mensaje_procesamientoCorrecto,
                                             "Se ha actualizado satisfactoriamente la versión vigente del fichero médico",
                                             String.Empty,
                                             My.Resources.Resources.info_icon32)
                Else
                    Exit Sub
                End If

            Else
                ' This branch runs when either version field is 0 or less, for example when no
                ' list item has been clicked since the form opened.
                Call despliegaAlertaP360yMessageBox(Me,
                                                            My.Resources.mensaje_alertaEjecucionProceso,
                                                            "No es posible efectuar configuración, seleccione una fecha válida",
                                                            String.Empty,
                                                            "Informacion")
            End If
        Catch exBusinessP360 As BusinessP360Exception
            Call cerrarP360WaitForm()
            Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, exBusinessP360.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            Call cerrarP360WaitForm()
            Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            Call cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Re-centres and resizes the form, reloads the current version and rebuilds the list. The
    ''' selection field is not reset, so a later set-current still uses the last clicked item.
    ''' </summary>
    Private Sub BarButtonItemRefreshData_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemRefreshData.ItemClick
        Try
            Call centrarPosicionFormulario()
            Call cargainicialDatosformulario()
            ' The list is cleared after the reload, so a failed load, which is reported inside
            ' cargainicialDatosformulario, still ends with a rebuilt list.
            AccordionControlElementListadoFichero.Elements.Clear()
            Call CrearBotonesVersionesFicherosHistoricos(Me.DS_V_FICHEROS.V_FICHERO)

        Catch ex As SqlClient.SqlException
            Call cerrarP360WaitForm()
            Call gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex.Number, ex.Message, ex.Procedure)
        Catch ex As BusinessP360Exception
            Call cerrarP360WaitForm()
            Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            Call cerrarP360WaitForm()
            Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            Call cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Uses Visual Basic's default form instance and opens it without a modal wait, so this form
    ''' stays usable.
    ''' </summary>
    Private Sub BarButtonItemGestionCiclosFichero_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemGestionCiclosFichero.ItemClick
        frmGestionCiclosFichero.Show()
    End Sub

End Class
