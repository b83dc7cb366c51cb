' Code for the order-management form: loading it, showing an order's reports, building a context
' menu that depends on the order's state, and marking an order as annulled or returned. On load,
' the form shows a logo, processes its controls, loads its data behind a wait form, and then
' centres and maximizes the window. The report methods each bind a report to a document viewer for
' one order code and then switch to that report's tab. The menu items built here call the report,
' image, dispatch and state-change handlers. The state-change handler works out the target state
' from the clicked item's Name. Every entry point opens the wait form, reports SQL, business and
' other exceptions through separate alert calls, and closes the wait form in Finally.
Imports DevExpress.XtraBars
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Imports Pharma360.Module_ClasesP360
Imports Pharma360.Module_rutinasGlobalesPharma360
Imports Pharma360.Module_CapaAccesoDatos

Partial Public Class frmGestionPedidos
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    ''' <summary>
    ''' These fields are declared WithEvents so that methods of this class can attach to their
    ''' events with a Handles clause.
    ''' </summary>
    Friend WithEvents PivotGridField_subtotal_pedido_valor_venta_pvf As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_subtotal_pedido_valor_venta_pvp As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridFieldsubtotal_pedido_valor_descuento As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_subtotal_pedido_utilidad As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_marca As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BarButtonItemCambiarClave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBox3 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colestado_item As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents calcTotalPedidosSolicitados As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_fecha_pedido_quarter As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_fecha_pedido_month As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents PivotGridField_fecha_pedido_fecha As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents calcTotalPedidosFespachados As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents SplitContainerControlAnaliticaPedidos As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents UserControlRecuperaryGrabarPlantillaCubosInformacion_AnaliticaPedidos As UserControlRecuperaryGrabarPlantillaCubosInformacion
    Friend WithEvents prn_ImpresionInformes As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLinkPivotGridControlP360AnaliticaPedidos As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents PictureEditLogoEmpresaImplementacion As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PivotGridField1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents coldespachador As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Runs once when the form first loads. The data load has to finish before the dispatch grid is
    ''' put into view mode at the end.
    ''' </summary>
    Private Sub frmGestionPedidos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim xRedimensionarP360 As New RedimensionarP360()
        Try
            CargaImagenLogoEnPictureEditAsync(PictureEditLogoEmpresaImplementacion, vg_URL_logo_empresarial_laboratorio_implementacion)

            xRedimensionarP360.FindAllControls(Me)

            ' The wait form stays up for the whole data load. The Finally block closes it whether
            ' loading succeeds or fails.
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
            cargainicialDatosformulario()

            ' Manual start position is needed for the Location assigned below to take effect
            ' instead of a system-chosen position.
            Me.StartPosition = FormStartPosition.Manual
            Dim screenWorkingArea As Rectangle = Screen.PrimaryScreen.WorkingArea

            ' Integer division centres the form in the primary screen's working area. For example,
            ' a 1920x1040 area at (0, 0) and a 1000x600 form give (460, 220). This is the position
            ' the window returns to when restored from maximized.
            Me.Location = New Point(screenWorkingArea.Left + (screenWorkingArea.Width - Me.Width) \ 2, screenWorkingArea.Top + (screenWorkingArea.Height - Me.Height) \ 2)

            Me.WindowState = FormWindowState.Maximized

            ' The dispatch grid is set to read-only viewing by passing the literal mode name "modo
            ' visualizacion".
            ConfigurarEstadoCamposdelGridViewDespachoPedido("modo visualizacion")

        Catch ex_sql As SqlClient.SqlException
            'Se ha generado una excepcion de sql.
            cerrarP360WaitForm()

            ' For SQL failures, the error number, message and stored procedure name are passed on
            ' to the alert routine.
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex_sql.Number, ex_sql.Message, ex_sql.Procedure)

        Catch ex_P360 As BusinessP360Exception
            cerrarP360WaitForm()

            ' Business exceptions show their own errorP360Mensaje text instead of the raw
            ' exception.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex_P360.errorP360Mensaje, String.Empty, "error")

        Catch ex As Exception
            cerrarP360WaitForm()

            ' Any other exception is turned into display text by LeeExcepcion before it is shown.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Builds the order report for codPedido, shows it in the order viewer and brings its tab to
    ''' the front.
    ''' </summary>
    Private Sub visualizarReportePedidos(codPedido As Integer)
        'Activa la visualizacion del reporte de pedidos.
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            Dim xreport = New XtraReportPedidosP360

            ' The report's "p_cod_pedido" parameter is the only input. The report has to define a
            ' parameter with exactly this name.
            xreport.Parameters("p_cod_pedido").Value = codPedido
            ' Turning off RequestParameters stops the viewer from asking the user for the
            ' parameter that was already set in code.
            xreport.RequestParameters = False

            DocumentViewerVisualizacionPedido.DocumentSource = xreport
            ' The viewer source is assigned first and the document is then generated, so the
            ' viewer shows the built pages for this order.
            xreport.CreateDocument()

            ' The tab changes only after the document is created, so a failure while building the
            ' report leaves the current tab in place.
            XtraTabControlPrincipalGestionAdministracionyVisualizacionPedidos.SelectedTabPage = XtraTabPage_VisualizacionPedidos
        Catch ex_sql As SqlClient.SqlException
            cerrarP360WaitForm()

            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex_sql.Number, ex_sql.Message, ex_sql.Procedure)

        Catch ex_P360 As BusinessP360Exception
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex_P360.errorP360Mensaje, String.Empty, "error")

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Works the same way as visualizarReportePedidos but uses the dispatch report, the dispatch
    ''' viewer and the dispatch tab, for the same order code.
    ''' </summary>
    Private Sub visualizarReporteDespachos(codPedido As Integer)
        'Activa la visualizacion del reporte de despachos del pedido.
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            Dim xreport = New XtraReportDespachosPedidosP360

            ' The report must define a parameter named "p_cod_pedido", the same name the order
            ' report uses.
            xreport.Parameters("p_cod_pedido").Value = codPedido
            xreport.RequestParameters = False

            DocumentViewerVisualizacionDespachos.DocumentSource = xreport
            xreport.CreateDocument()

            XtraTabControlPrincipalGestionAdministracionyVisualizacionPedidos.SelectedTabPage = XtraTabPage_VisualizacionDespachos
        Catch ex_sql As SqlClient.SqlException
            cerrarP360WaitForm()

            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex_sql.Number, ex_sql.Message, ex_sql.Procedure)

        Catch ex_P360 As BusinessP360Exception
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex_P360.errorP360Mensaje, String.Empty, "error")

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub


    ''' <summary>
    ''' Rebuilds the context menu from new items on every call, so the options always match the
    ''' estado passed in. The Name given to each item is what the handlers check.
    ''' </summary>
    Private Sub PrepararMenuesContextualeParaGridViewPedidos(estado As String)
        'inicializa las opciones del menu contextual de acuerdo al estado del pedido seleccionado.
        Try
            'Definicion de opciones de menu contextual.
            Dim toolStripMenuItemHistoricoPedido As New ToolStripMenuItem("Ver 'Solicitud de elaboración pedido'...", My.Resources.Comisiones_68, AddressOf DetallePedido_Click, "opcion1MenuContextual")
            toolStripMenuItemHistoricoPedido.Font = New Font(toolStripMenuItemHistoricoPedido.Font.FontFamily, 12)
            Dim toolStripMenuItemHistoricoDespachosPedido As New ToolStripMenuItem("Ver 'Informe general de despachos de pedido'...", My.Resources.Mercado_DDD_68, AddressOf HistoricoDespachos_Click, "opcionMenuContextualVerDespachosPedido")
            toolStripMenuItemHistoricoDespachosPedido.Font = New Font(toolStripMenuItemHistoricoDespachosPedido.Font.FontFamily, 12)
            Dim toolStripMenuItemVerRespaldoImagen As New ToolStripMenuItem("Mostrar foto soporte toma de pedido...", Nothing, AddressOf MostrarImagen_Click, "opcionMenuContextualVerRespaldoImagenPedido")
            toolStripMenuItemVerRespaldoImagen.Font = New Font(toolStripMenuItemVerRespaldoImagen.Font.FontFamily, 12)
            ' The partial-dispatch and total-dispatch items share one handler. Only their text and
            ' Name values differ.
            Dim toolStripMenuItemProcesarDespachoParcial As New ToolStripMenuItem("Procesar despacho parcial de pedido...", Nothing, AddressOf PrepararProcesamientoDespachos_Click, "opcionMenuContextualDespachoParcialPedido")
            toolStripMenuItemProcesarDespachoParcial.Font = New Font(toolStripMenuItemProcesarDespachoParcial.Font.FontFamily, 12)
            Dim toolStripMenuItemProcesarDespachoTotal As New ToolStripMenuItem("Procesar despacho total de pedido...", Nothing, AddressOf PrepararProcesamientoDespachos_Click, "opcionMenuContextualDespachoTotalPedido")
            toolStripMenuItemProcesarDespachoTotal.Font = New Font(toolStripMenuItemProcesarDespachoTotal.Font.FontFamily, 12)
            ' This Name and the one on the return item must match the literals in
            ' CambiarEstadoPedido_Click exactly, or that handler will not find a target state.
            Dim toolStripMenuItemAnularPedido As New ToolStripMenuItem("Marcar pedido como anulado...", Nothing, AddressOf CambiarEstadoPedido_Click, "opcionMenuContextuaAnularPedido")
            toolStripMenuItemAnularPedido.Font = New Font(toolStripMenuItemAnularPedido.Font.FontFamily, 12)
            Dim toolStripMenuItemDevolverPedido As New ToolStripMenuItem("Marcar pedido como devuelto...", Nothing, AddressOf CambiarEstadoPedido_Click, "opcionMenuContextuaDevolverPedido")
            toolStripMenuItemDevolverPedido.Font = New Font(toolStripMenuItemDevolverPedido.Font.FontFamily, 12)

            'Activa opciones por estado del pedido.
            menuContextualVisualizacionReportes.Items.Clear()
            ' The two report items and the photo item are added for every state, before any state
            ' is checked.
            menuContextualVisualizacionReportes.Items.AddRange(New ToolStripItem() {toolStripMenuItemHistoricoPedido, toolStripMenuItemHistoricoDespachosPedido, toolStripMenuItemVerRespaldoImagen})

            ' String.Equals here is ordinal and case-sensitive. For example, "parcial" enters this
            ' branch and gets the two dispatch items but not annul or return, giving 5 items. A
            ' state outside the listed values gets all 7, and "despachado" keeps only the base 3.
            ' If estado is Nothing, Equals throws; the empty catch absorbs it and leaves only the
            ' base 3 items, which were already added.
            If Not estado.Equals("despachado") AndAlso Not estado.Equals("devuelto") AndAlso Not estado.Equals("anulado") Then
                'los pedidos no anulados, devueltos o despachados, pueden procesarse.
                menuContextualVisualizacionReportes.Items.Add(toolStripMenuItemProcesarDespachoParcial)
                menuContextualVisualizacionReportes.Items.Add(toolStripMenuItemProcesarDespachoTotal)

                ' Annulling and returning are offered only for processable orders that have no
                ' partial dispatch yet.
                If Not estado.Equals("parcial") Then
                    'los pedidos NO parciales, pueden anularse o devolverse.
                    menuContextualVisualizacionReportes.Items.Add(toolStripMenuItemAnularPedido)
                    menuContextualVisualizacionReportes.Items.Add(toolStripMenuItemDevolverPedido)
                End If
            Else
                If estado.Equals("parcial") Then
                    menuContextualVisualizacionReportes.Items.Add(toolStripMenuItemAnularPedido)
                    menuContextualVisualizacionReportes.Items.Add(toolStripMenuItemDevolverPedido)
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Asks for a reason and a confirmation, then writes the new state for the order held in
    ''' vgc_codPedido and reloads the form data.
    ''' </summary>
    Private Sub CambiarEstadoPedido_Click(sender As Object, e As EventArgs)
        'Cambio de estado de un pedido.
        Try
            ' The clicked item's Name, set in PrepararMenuesContextualeParaGridViewPedidos, is the
            ' only thing that decides the target state.
            Dim menuclick As ToolStripItem = CType(sender, ToolStripItem)
            Dim nombreMenu As String = menuclick.Name
            Dim p_codMotivoAnulDevolucion As Integer
            Dim nombreMotivoAnulDevolucion As String = Nothing
            Dim descripcionMotivoAnulDevolucion As String = Nothing
            Dim pedidoComoAnuladoDevuelto As String

            pedidoComoAnuladoDevuelto = Nothing

            ' If the Name matches neither literal, pedidoComoAnuladoDevuelto stays Nothing and is
            ' still passed to the reason dialog.
            If nombreMenu.Equals("opcionMenuContextuaAnularPedido") Then
                pedidoComoAnuladoDevuelto = "anulado"
            End If

            If nombreMenu.Equals("opcionMenuContextuaDevolverPedido") Then
                pedidoComoAnuladoDevuelto = "devuelto"
            End If

            ' All the dialog's values are read inside the Using block because the dialog and its
            ' controls are disposed when the block ends.
            Using xfrmMotivosAnulacionDevolucionPedido As New frmMotivosAnulacionDevolucion(pedidoComoAnuladoDevuelto)
                If xfrmMotivosAnulacionDevolucionPedido.ShowDialog() = DialogResult.OK Then
                    ' A Nothing EditValue becomes an empty string, TryParse fails and the alert is
                    ' shown. For example, EditValue 5 gives "5", then 5 > 0, so it is accepted. A
                    ' value of 0 or below is rejected.
                    If Int32.TryParse(Convert.ToString(xfrmMotivosAnulacionDevolucionPedido.LookUpEditMotivo.EditValue), p_codMotivoAnulDevolucion) AndAlso p_codMotivoAnulDevolucion > 0 Then
                        Dim xCatalogoItem As CatalogoItem = xfrmMotivosAnulacionDevolucionPedido.LookUpEditMotivo.GetSelectedDataRow
                        ' The null-conditional operator leaves the reason name as Nothing when no
                        ' data row is selected, instead of throwing.
                        nombreMotivoAnulDevolucion = xCatalogoItem?.Catalog_name
                        descripcionMotivoAnulDevolucion = xfrmMotivosAnulacionDevolucionPedido.MemoEditDescripcion.Text
                    Else
                        'No se ha seleccionado un motivo para la anulacion/devolucion del pedido.
                        despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, String.Format("No se ha seleccionado un motivo válido para establecer al pedido como {0}.", pedidoComoAnuladoDevuelto), String.Empty, "Error")

                        ' Leaves without asking for confirmation or touching the database.
                        Exit Sub
                    End If
                Else
                    ' Cancelling the reason dialog ends the action with no state change and no
                    ' message.
                    Exit Sub
                End If
            End Using

            Dim dlgres As Integer

            ' The order code in the message and in the update comes from vgc_codPedido, not from
            ' the clicked item, so it must already hold the selected order.
            dlgres = MsgBox(String.Format("Está Usted seguro que desea cambiar el estado del pedido {0} a {1}?. Este cambio de estado es irreversible!", vgc_codPedido, pedidoComoAnuladoDevuelto), vbYesNo, My.Resources.mensaje_grabarInformacion)
            If dlgres = vbYes Then
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                ' Sends the target state, the reason code and the free-text description. The
                ' update happens only after the user confirms with Yes.
                DB_ActualizarEstadoPedido(vgc_codPedido, pedidoComoAnuladoDevuelto, p_codMotivoAnulDevolucion, descripcionMotivoAnulDevolucion)

                ' This message appears only if the update returned without throwing. The form data
                ' is then reloaded so the grid shows the new state.
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, String.Format("Se ha cambiado exitosamente el estado del pedido: {0} al estado {1}, debido al motivo '{2}.'", vgc_codPedido, pedidoComoAnuladoDevuelto, nombreMotivoAnulDevolucion), String.Empty, "Informacion")

                'Se Actualiza la informacion del pedido en el grid.
                cargainicialDatosformulario()
            ElseIf dlgres = vbNo Then
            End If

        Catch ex_sql As SqlClient.SqlException
            ' The wait form was opened only on the Yes path, so it is closed here before the alert
            ' appears above the form.
            cerrarP360WaitForm()

            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex_sql.Number, ex_sql.Message, ex_sql.Procedure)

        Catch ex_P360 As BusinessP360Exception
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex_P360.errorP360Mensaje, String.Empty, "error")

        Catch ex As Exception
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            ' Finally runs on every path, including the early Exit Sub returns and the No answer.
            cerrarP360WaitForm()
        End Try
    End Sub


End Class
