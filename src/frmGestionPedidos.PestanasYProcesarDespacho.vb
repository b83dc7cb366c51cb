Imports System.Reflection
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPrinting
Imports Seguridad

Partial Public Class frmGestionPedidos
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm


#Region "VARIABLES - OBJETOS GLOBALES DEL FORMULARIO"

#End Region

#Region "      CONTROL DE PESTAÑAS "
    Private Sub XtraTabControlPrincipalGestionAdministracionyVisualizacionPedidos_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControlPrincipalGestionAdministracionyVisualizacionPedidos.SelectedPageChanged
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
            ' SelectedPageChanged fires after the page has already switched. Without a selected
            ' order the report page stays open and only its load is skipped. Exit Sub inside Try
            ' still runs Finally, which closes the wait form.
            If e.Page.Name = "XtraTabPage_VisualizacionPedidos" OrElse e.Page.Name = "XtraTabPage_VisualizacionDespachos" Then
                ' Verifica que se haya seleccionado un pedido para ser analizdo en visualizacion
                If vgc_codPedido = Nothing OrElse Not vgc_codPedido > 0 Then
                    MessageBox.Show("Por favor, seleccione un pedido de la lista antes de intentar gestionar el despacho.", "Selección Requerida", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
            End If
            If e.Page.Name = "XtraTabPage_VisualizacionPedidos" Then
                visualizarReportePedidos(vgc_codPedido)
            ElseIf e.Page.Name = "XtraTabPage_VisualizacionDespachos" Then
                visualizarReporteDespachos(vgc_codPedido)
            ElseIf e.Page.Name = "XtraTabPage_CuboAnaliticoPedidos" Then
                CargarDatosEnPivotGridControl()
            End If
        Catch exSQL As SqlClient.SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, exSQL.Number, exSQL.Message, exSQL.Procedure)
        Catch ExBusiness As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ExBusiness.errorP360Mensaje, String.Empty, "error")
        Catch Ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(Ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves all six status elements. It matches on NameOf, so renaming a control
    ''' through the designer keeps the match. The selected order is reset, so the report tabs and
    ''' dispatch require a new selection from the refreshed list.
    ''' </summary>
    Private Sub AccordionControlFiltroVariosEstados_Click(sender As Object, e As EventArgs) Handles AccordionControlElementPedidosPendientes.Click, AccordionControlElementPedidosDespachados.Click, AccordionControlElementPedidosParcialmenteDespachados.Click, AccordionControlElementPedidosAnulados.Click, AccordionControlElementPedidosDevuetos.Click, AccordionControlElementTodoslosPedidos.Click
            'Limpia el valor del código del pedido seleccionado
            vgc_codPedido = 0

            Dim v_estadoFiltro As String = Nothing

            Select Case CType(sender, DevExpress.XtraBars.Navigation.AccordionControlElementBase).Name
                Case NameOf(AccordionControlElementPedidosPendientes)
                    v_estadoFiltro = "registrado"
                Case NameOf(AccordionControlElementPedidosDespachados)
                    v_estadoFiltro = "despachado"
                Case NameOf(AccordionControlElementPedidosParcialmenteDespachados)
                    v_estadoFiltro = "parcial"
                Case NameOf(AccordionControlElementPedidosAnulados)
                    v_estadoFiltro = "anulado"
                Case NameOf(AccordionControlElementPedidosDevuetos)
                    v_estadoFiltro = "devuelto"
                Case NameOf(AccordionControlElementTodoslosPedidos)
                    v_estadoFiltro = "todos"
                Case Else
                    ' An element not listed above falls back to the pending filter.
                    v_estadoFiltro = "registrado"
            End Select

            Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
            ' The table is cleared explicitly before the Fill, so rows from the previous status
            ' filter never stay mixed in.
            DS_V_CABECERAPEDIDO_PED0001.V_CABECERAPEDIDO_PED0001.Clear()
            If v_estadoFiltro.Equals("todos") Then
                V_CABECERAPEDIDO_PED0001TableAdapter.Fill(DS_V_CABECERAPEDIDO_PED0001.V_CABECERAPEDIDO_PED0001)
            Else
                V_CABECERAPEDIDO_PED0001TableAdapter.FillByEstadoPedido(DS_V_CABECERAPEDIDO_PED0001.V_CABECERAPEDIDO_PED0001, v_estadoFiltro)
            End If
            GridViewPedidos.RefreshData()

            ' The dispatch grid is refreshed with order 0, meaning no order, and locked in view
            ' mode until an order is chosen again.
            ActualizarGridViewDepachoPedidos(vgc_codPedido)
            ConfigurarEstadoCamposdelGridViewDespachoPedido("modo visualizacion")

                ' The management page is not one of the pages handled in SelectedPageChanged, so
                ' returning here loads no report.
                XtraTabControlPrincipalGestionAdministracionyVisualizacionPedidos.SelectedTabPage = XtraTabPage_AdministracionyGestionPedidos

            Catch exSQL As SqlClient.SqlException
                cerrarP360WaitForm()
                gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, exSQL.Number, exSQL.Message, exSQL.Procedure)
            Catch ExBusiness As BusinessP360Exception
                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ExBusiness.errorP360Mensaje, String.Empty, "error")
            Catch Ex As Exception
                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(Ex), String.Empty, "Error")
            Finally
                cerrarP360WaitForm()
            End Try


    End Sub
#End Region

#Region "-     PROCESAR DESPACHO Y CEDULA VALIDACION GLOBAL     -"
    ''' <summary>
    ''' Ejecuta el proceso de despacho de pedidos en la base de datos.
    ''' </summary>
    Private Sub SimpleButtonProcesarDespacho_Click(sender As Object, e As EventArgs) Handles SimpleButtonProcesarDespacho.Click

        Try
            ' This becomes False only when a partial dispatch is confirmed.
            Dim v_procesoexitoso As Boolean = True

            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
            Dim v_itemsParaDespachar As New claseItemsDespahoPedidos '<-- Utilizada para validacion y calculo de cantidades restantes de items despachados


            '===== ANALIZA Y RECUPERA TODOS INFORMACION REGISTRADA DE DESPACHO DE CADP LINEA EN EL PEDIDO =====
            For count As Integer = 0 To GridViewGridViewDespachoItemsPedido.RowCount - 1
                ' Row handles are taken by visible index, so only rows currently shown in the view
                ' are read, in display order.
                Dim v_idItem As Integer = GridViewGridViewDespachoItemsPedido.GetVisibleRowHandle(count)
                Dim v_itemCodigo As Object = GridViewGridViewDespachoItemsPedido.GetRowCellValue(v_idItem, "item_cod")
                Dim v_numeroFactura As Object = GridViewGridViewDespachoItemsPedido.GetRowCellValue(v_idItem, "input_numero_factura")
                Dim v_numeroLote As Object = GridViewGridViewDespachoItemsPedido.GetRowCellValue(v_idItem, "input_numero_lote")
                Dim v_fechaVenceLote As Object = GridViewGridViewDespachoItemsPedido.GetRowCellValue(v_idItem, "input_fecha_vencimiento_lote")
                Dim v_CantidadReal As Object = GridViewGridViewDespachoItemsPedido.GetRowCellValue(v_idItem, "input_cantidad_unidades_reales_despachada")
                Dim v_CantidadBonificada As Object = GridViewGridViewDespachoItemsPedido.GetRowCellValue(v_idItem, "input_cantidad_unidades_bonificadas_despachada")
                Dim v_Observaciones As Object = GridViewGridViewDespachoItemsPedido.GetRowCellValue(v_idItem, "input_observaciones_despacho")

                ' Verifica que se haya cargados los datos minimos de cantidad del item a despachar
                If ((v_itemCodigo IsNot Nothing AndAlso Not IsDBNull(v_itemCodigo)) AndAlso
                    (v_numeroFactura IsNot Nothing AndAlso Not IsDBNull(v_numeroFactura)) AndAlso
                    (v_CantidadReal IsNot Nothing AndAlso Not IsDBNull(v_CantidadReal)) AndAlso
                    (Not v_CantidadBonificada Is Nothing AndAlso Not IsDBNull(v_CantidadBonificada))) = False Then
                    ' A row missing the item code, invoice, real quantity or bonus quantity is
                    ' skipped without a message. It is left out of the collection and later counts
                    ' as an undispatched line in the partial-dispatch comparison. Lot, expiry and
                    ' observations are optional.
                    Continue For ' Pasa al siguiente iteracion si falta algun dato minimo
                End If

                ' A null lot becomes an empty string here, because Convert.ToString returns
                ' String.Empty for DBNull.
                Dim v_codigoInventario As String = Convert.ToString(v_itemCodigo)
                Dim v_facturaInvolucrada As String = Convert.ToString(v_numeroFactura)
                Dim v_lote As String = Convert.ToString(v_numeroLote)
                Dim v_fechaVencimientoLote As DateTime
                Dim v_fechaVenceLoteDiligenciada As Boolean = True

                ' Fecha vence lote
                If v_fechaVenceLote IsNot Nothing AndAlso Not IsDBNull(v_fechaVenceLote) Then
                    v_fechaVencimientoLote = Convert.ToDateTime(v_fechaVenceLote)
                Else
                    ' A missing expiry date is stored as 1 Jan 1900 and the flag is cleared, so
                    ' the expiry check below is skipped for that line instead of rejecting it as
                    ' expired.
                    v_fechaVencimientoLote = New DateTime(1900, 1, 1)
                    v_fechaVenceLoteDiligenciada = False
                End If

                ' Convert.ToInt32 throws on non-numeric text or values outside Int32. The generic
                ' handler below catches this and prefixes the message asking the user to check the
                ' dispatch data.
                Dim v_cantidadRealDespacho As Integer = Convert.ToInt32(v_CantidadReal)
                Dim v_cantidadBonificadaDespacho As Integer = Convert.ToInt32(v_CantidadBonificada)
                Dim v_observacionesDetallesDespacho As String = Convert.ToString(v_Observaciones)

                ' Agregar el item a la colección de items a despachar
                v_itemsParaDespachar.AgregarItemADespachar(v_codigoInventario, v_facturaInvolucrada, v_lote, v_fechaVencimientoLote, v_cantidadRealDespacho, v_cantidadBonificadaDespacho, v_observacionesDetallesDespacho)

                'VALIDACION FECHA DE LOTES>
                Dim v_cantidadReal1 As Integer = Convert.ToInt32(v_CantidadReal)


                If v_fechaVenceLoteDiligenciada Then
                    ' The check runs after the line was added to the collection, but any rejection
                    ' leaves through Exit Sub before the database call, so one expired lot cancels
                    ' the whole dispatch and nothing is written. Dates are compared without time,
                    ' so a lot expiring today is rejected. Lines with zero real units pass even
                    ' when expired.
                    If v_fechaVencimientoLote.Date <= DateTime.Now.Date AndAlso v_cantidadReal1 > 0 AndAlso v_procesoexitoso = True Then
                        ' MMMM renders the month name in the current culture.
                        Dim msg As String = $"El lote número: {v_numeroLote}, no se puede despachar debido a que su fecha de vencimiento {v_fechaVencimientoLote:dd/MMMM/yyyy} ha expirado o tiene fecha de expiración de corto vencimiento. Por favor revise la información ingresada."
                        Dim titulo As String = "Error en la fecha de vencimiento lote"
                        despliegaAlertaP360yMessageBox(Me, titulo, msg, String.Empty, "Error")
                        Exit Sub
                    End If
                End If

            Next

            ' verifica si existe pedido seleccionado para ser despachado
            If vgc_codPedido = Nothing OrElse Not vgc_codPedido > 0 Then
                ' This is checked only after the row loop, so expiry errors are reported before a
                ' missing order selection.
                MessageBox.Show("Por favor, seleccione un pedido de la lista antes de intentar gestionar el despacho.", "Selección Requerida", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            'Obtener la infomacion del despacho 
            Dim v_fechaDespacho As DateTime = DateTime.Now
            ' The dispatch user and time come from the client session and clock, not from the
            ' database.
            Dim v_ususarioDespacho As String = vg_usuario
            Dim v_dataTableItemsDespachar As DataTable = v_itemsParaDespachar.ObtenerItemsDespachar()

            ' se verifica que se procesen con despacho total o parcial de items del pedido
            If GridViewGridViewDespachoItemsPedido.RowCount > v_dataTableItemsDespachar.Rows.Count Then
                ' A dispatch is partial when fewer complete lines were collected than the grid has
                ' rows. For example, 5 grid rows with 3 complete lines asks to confirm dispatching
                ' 3 of 5. With 0 complete lines the dispatch is refused outright. Answering No
                ' writes nothing.
                v_procesoexitoso = False
                Dim vg_cantidadItemsDepacharGrilla As Integer = GridViewGridViewDespachoItemsPedido.RowCount
                Dim vg_cantidadItemsDepacho As Integer = v_dataTableItemsDespachar.Rows.Count

                If vg_cantidadItemsDepacho = 0 Then
                    Dim msgvalidacion As String = $"No se ha registrado ninguna línea con información válida o completa para proceder con el despacho. Por favor revise la información."
                    Dim titulovalidacion As String = RetrieveSecurity.DataLayer.GetString("Mensaje Informativo")
                    despliegaAlertaP360yMessageBox(Me, titulovalidacion, msgvalidacion, String.Empty, "Error")
                    Exit Sub
                Else

                    Dim mensaje As String = $"Notamos que se va a realizar un despacho parcial de tan solo ({vg_cantidadItemsDepacho}) líneas, en un pedido que cuenta con ({vg_cantidadItemsDepacharGrilla}) líneas. Esto indica que algunas líneas del pedido no se despacharán debido a información incompleta o no validada. ¿Desea proceder con el despacho parcial de aquellas líneas que estan completas?"
                    Dim caption As String = "Confirmación de Despacho"

                    ' Mostrar el MessageBox y obtener la respuesta
                    Dim result As DialogResult = MessageBox.Show(mensaje, caption, MessageBoxButtons.YesNo, MessageBoxIcon.Warning)

                    ' Evaluar la respuesta del usuario
                    If result = DialogResult.No Then
                        ' El usuario seleccionó "No", salir del procedimiento
                        Exit Sub
                    End If
                End If


            End If

            ' All complete lines go in one call together with the order code, the client-side
            ' timestamp and the current user. A SqlException here is routed to the SQL alert
            ' handler and skips the reload below.
            DB_GestionarDespachosPedidos(vgc_codPedido, v_fechaDespacho, v_dataTableItemsDespachar, v_ususarioDespacho)

            If v_procesoexitoso Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, $"Se ha realizado el despacho exitoso del pedido {vgc_codPedido}.", String.Empty, "Informacion")
            Else
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, $"Se ha realizado el despacho exitoso del pedido {vgc_codPedido}.", String.Empty, "Informacion")
            End If

            ConfigurarEstadoCamposdelGridViewDespachoPedido("modo visualizacion")

            ' This reload is reached only after a successful write, so the order list reflects the
            ' new dispatch status.
            cargainicialDatosformulario()

        Catch exSQL As SqlClient.SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, exSQL.Number, exSQL.Message, exSQL.Procedure)
        Catch ExBusiness As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ExBusiness.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            Dim mensaje As String = $"Asegurate de ingresar correctamente los datos para el despacho [{LeeExcepcion(ex)}]"
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, mensaje, String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

#Region " SISTEMA DE SEGURIDAD - CAMBIAR CLAVE TEMPORAL"
    Private Sub BarButtonItemCambiarClave_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemCambiarClave.ItemClick
        ' Permission is checked before anything else. The access is logged only when it is
        ' granted, and the log is written before the form opens.
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            ' Verifica se se pueda ejecutar la funcionalidad
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                'Registro de Trazabilidad
                registraLogConeccionyAccion(vg_usuario, "Ingresa a funcionalidad de cambio de contraseña: " & MethodBase.GetCurrentMethod().Name)
                ' This is the default form instance, opened modeless. A repeated click brings back
                ' the same instance unless it was closed and disposed.
                frmCambiarPassword.Show()
            Else : despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

            cerrarP360WaitForm()
        Catch Ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(Ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

#End Region
#End Region


    ''' <summary>
    ''' Every row of GridColumn1 gets the same image regardless of the cell value. Exceptions while
    ''' drawing are discarded, so a failed cell stays blank.
    ''' </summary>
    Private Sub GridViewPedidos_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridViewPedidos.CustomDrawCell
        Try

            ' ========== VERIFICA SI HAY QUE PROCESAR EL CUSTOM DRAWCELL DE ITEMS CONTROLADOS ======================
            If e.Column.Name = "GridColumn1" Then

                Using imageToDraw As Image = My.Resources.RX_pastillas_32

                ' Asegúrate de que la imagen está completamente dentro del área de la celda
                If imageToDraw.Size.Width <= e.Bounds.Width AndAlso imageToDraw.Size.Height <= e.Bounds.Height Then
                    ' The image is centered with integer division. A 32×32 image in an 80×40 cell
                    ' is drawn at X+24, Y+4. A larger image is stretched to the cell bounds
                    ' instead.
                    Dim imageLocation As Point = New Point(
                        e.Bounds.X + (e.Bounds.Width - imageToDraw.Size.Width) \ 2,
                        e.Bounds.Y + (e.Bounds.Height - imageToDraw.Size.Height) \ 2
                    )
                    e.Graphics.DrawImage(imageToDraw, New Rectangle(imageLocation, imageToDraw.Size))
                Else
                    ' Si la imagen es más grande que el área de la celda, escala la imagen para ajustarla
                    e.Graphics.DrawImage(imageToDraw, e.Bounds)
                End If
                End Using

                ' Handled suppresses the default painting, so no cell text is drawn under the
                ' image.
                e.Handled = True ' Indica que se ha manejado la pintura de la celda
                Exit Sub ' Sal del método si solo quieres procesar la primera columna

            End If

        Catch ex As Exception

        End Try
    End Sub


#Region " =================== ANALITICA PEDIDOS MELBETIX ===================== "

    ''' <summary>
    ''' The user control needs the pivot grid and the print link assigned before it saves, loads or
    ''' prints templates.
    ''' </summary>
    Private Sub UserControlRecuperaryGrabarPlantillaCubosInformacion_AnaliticaPedidos_Load(sender As Object, e As EventArgs) Handles UserControlRecuperaryGrabarPlantillaCubosInformacion_AnaliticaPedidos.Load
        Try

            ' = = = = = = = = = = = = = = = ESTRUCTURACION CONTROL DE RECUPERACION DE INFORMACION = = = = = = = = = = = = = 
            ' Configurar el usercontrol de guardar y recuperar plantilla
            UserControlRecuperaryGrabarPlantillaCubosInformacion_AnaliticaPedidos.v_pivotGridCubo = PivotGridControlP360AnaliticaPedidos
            UserControlRecuperaryGrabarPlantillaCubosInformacion_AnaliticaPedidos.v_pivotGridCuboNombreNegocio = "Cubo analítico MELBETIX° - Gestión pedidos"
            UserControlRecuperaryGrabarPlantillaCubosInformacion_AnaliticaPedidos.v_printableComponentLink = PrintableComponentLinkPivotGridControlP360AnaliticaPedidos

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Configura el contenido del encabezado del reporte justo antes de ser impreso o renderizado.
    ''' </summary>
    ''' <param name="sender">El origen del evento, en este caso, el componente de la tabla dinámica.</param>
    ''' <param name="e">Argumentos del evento que contienen información sobre el encabezado.</param>
    Private Sub PrintableComponentLinkPivotGridControlP360AnaliticaPedidos_CreateMarginalHeaderArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLinkPivotGridControlP360AnaliticaPedidos.CreateMarginalHeaderArea
        ' Crear una cadena de texto que combina varios elementos de información para el encabezado.
        ' Estos elementos se obtienen de la configuración global de la aplicación.
        Dim vg_textoCabecera As String = String.Format("{0} - {1} - {2}",
                                                   My.Resources.recurso_titulo_Pivot_AnaliticaPedidosMELBETIX,    ' Título del reporte
                                                   vg_laboratorio_implementacion,                      ' Nombre del laboratorio implementado
                                                   String.Empty)                                       ' Información adicional (actualmente vacía)
        ' Llamar a una función para crear y agregar el encabezado al reporte, usando el texto generado y el área del evento.
        CreaCabeceraReportePivots(vg_textoCabecera, e)
    End Sub

    ''' <summary>
    ''' Configura el contenido del pie de página del reporte justo antes de ser impreso o renderizado.
    ''' </summary>
    ''' <param name="sender">El origen del evento, en este caso, el componente de la tabla dinámica.</param>
    ''' <param name="e">Argumentos del evento que contienen información sobre el pie de página.</param>
    Private Sub PrintableComponentLinkPivotGridControlP360AnaliticaPedidos_CreateReportFooterArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLinkPivotGridControlP360AnaliticaPedidos.CreateReportFooterArea
        ' Crear una cadena de texto que combina varios elementos de información para el pie de página.
        ' Estos elementos se obtienen de la configuración global de la aplicación.
        Dim vg_textoCabecera As String = String.Format("{0} - {1} - {2}",
                                                       My.Resources.recurso_mensaje_AnaliticaPedidosPivot_MELBETIX,   ' Título del reporte
                                                       vg_laboratorio_implementacion,                       ' Nombre del laboratorio implementado
                                                       String.Empty)                                        ' Información adicional (actualmente vacía)
        ' Llamar a una función para crear y agregar el pie de página al reporte, usando el texto generado y el área del evento.
        CreaPiepaginaReportePivots(vg_textoCabecera, e)
    End Sub

    ''' <summary>
    ''' Manejador de evento para el menú emergente de la tabla dinámica.
    ''' Permite agregar opciones personalizadas al menú emergente que aparece al hacer clic derecho.
    ''' </summary>
    ''' <param name="sender">El origen del evento, en este caso, el componente de la tabla dinámica.</param>
    ''' <param name="e">Argumentos del evento que contienen información sobre el menú emergente y la posición del clic.</param>
    Private Sub PivotGridControlP360AnaliticaPedidos_PopupMenuShowing(sender As Object, e As DevExpress.XtraPivotGrid.PopupMenuShowingEventArgs) Handles PivotGridControlP360AnaliticaPedidos.PopupMenuShowing
        ' The wait form opens and closes each time the menu is shown. Any failure in building the
        ' menu only shows an alert, and the menu still opens.
        Try
            ' Muestra el formulario de espera mientras se prepara el menú.
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            ' Tabla dinámica sobre la que actúan las opciones del menú.
            Dim pivotGrid As PivotGridControl = PivotGridControlP360AnaliticaPedidos

            ' Obtiene información sobre la ubicación donde se hizo clic.
            Dim hi As PivotGridHitInfo = e.HitInfo

            ' Verifica si el evento se refiere a una acción en el encabezado de un campo.
            If e.MenuType = PivotGridMenuType.Header AndAlso Not e.Field Is Nothing Then
                ' Verifica que el campo no sea vinculado (unbound).
                If CType(e.Field, DevExpress.XtraPivotGrid.PivotGridFieldBase).UnboundType <> DevExpress.Data.UnboundColumnType.Bound Then
                    ' Agrega una nueva opción al menú para abrir el editor de expresiones.
                    Dim item1 As DXMenuItem = New DXMenuItem("Abrir Editor de Expresiones", New EventHandler(
                    Sub()
                        ' The lambda runs later, when the menu item is clicked, and uses the
                        ' e.Field captured from this event.
                        MostrarEditorDeExpresiones(pivotGrid, e.Field, Me)
                    End Sub))
                    item1.BeginGroup = True  ' Inicia un nuevo grupo de menú para estilizar.
                    e.Menu.Items.Add(item1)  ' Añade el nuevo elemento al menú.
                End If
            End If

            ' Verifica si el clic fue sobre un valor de campo o sobre el área de encabezados.
            If hi IsNot Nothing AndAlso (hi.HitTest = PivotGridHitTest.Value OrElse hi.HitTest = PivotGridHitTest.HeadersArea) Then
                ' Agrega una nueva opción al menú para crear un campo personalizado.
                Dim item1 As DXMenuItem = New DXMenuItem("Creación de campo personalizado para cubo analítico", New EventHandler(
                    Sub()
                        CrearCampoCalculado(pivotGrid)
                    End Sub))
                item1.BeginGroup = True  ' Inicia un nuevo grupo de menú para estilizar.
                e.Menu.Items.Add(item1)  ' Añade el nuevo elemento al menú.
            End If
        Catch Ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(Ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()  ' Oculta el formulario de espera cuando el proceso termina.
        End Try
    End Sub

#End Region

End Class
