Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.IO

Partial Public Class frmGestionPedidos
    Inherits DevExpress.XtraBars.FluentDesignSystem.FluentDesignForm

    Public Sub cargainicialDatosformulario()
        Dim vc_estadoPedidoCargar As String
        Try


            ' Only orders in state "registrado" are listed.
            vc_estadoPedidoCargar = ("registrado")

            'recupera datos pedidos
            V_CABECERAPEDIDO_PED0001TableAdapter _
              .FillByEstadoPedido(DS_V_CABECERAPEDIDO_PED0001.V_CABECERAPEDIDO_PED0001 _
                          , vc_estadoPedidoCargar)

        Catch bpe_P360Exc As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, bpe_P360Exc.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub
    Private Sub PrepararProcesamientoDespachos_Click(sender As Object, e As EventArgs)
        Try
            'Obtener el nombre de quien hace clic (control que invocó el evento o sea el menu)
            Dim menuPadre As ToolStripItem = DirectCast(sender, ToolStripItem)
            Dim nombreMenu As String = menuPadre.Name

            ' Determinar el modo de despacho basado en el nombre del menu
            Dim modoDespacho As String = ""
            ' The dispatch mode is chosen by the clicked menu item's Name, so renaming either item
            ' silently disables its mode.
            If nombreMenu.Equals("opcionMenuContextualDespachoParcialPedido") Then
                modoDespacho = "PARCIAL"
                'permito modificacion campos en el gridview de despachos
                Me.INPUTGridColumnCantidadUnidadesRealesDespachada.OptionsColumn.ReadOnly = False
                Me.INPUTGridColumnCantidadUnidadesBonificadasDespachada.OptionsColumn.ReadOnly = False
            ElseIf nombreMenu.Equals("opcionMenuContextualDespachoTotalPedido") Then
                modoDespacho = "TOTAL"
                'los campos seran despachados al 100% del pedido o sea que no permito que sean editados
                Me.INPUTGridColumnCantidadUnidadesRealesDespachada.OptionsColumn.ReadOnly = True
                Me.INPUTGridColumnCantidadUnidadesBonificadasDespachada.OptionsColumn.ReadOnly = True
            End If

            ' Verifica si el índice de la fila seleccionada es válido 
            If selectedRowIndex <> -1 Then
                ' Switches the dispatch grid to its dispatch columns and shows the process button.
                ConfigurarEstadoCamposdelGridViewDespachoPedido("modo despacho")
            Else
                MessageBox.Show("No se ha seleccionado ninguna fila.")
            End If

            ' Both modes prefill the inputs with the pending balance. In TOTAL the columns are
            ' read-only, so the full balance is what gets dispatched; in PARCIAL the user lowers
            ' it. Example: saldo_unidades 12 and saldo_bonificaciones 2 give inputs of 12 and 2.
            ' If the menu name matched neither option, modoDespacho stays empty and nothing is
            ' prefilled.
            If modoDespacho.Equals("TOTAL") Or modoDespacho.Equals("PARCIAL") Then
                'recorro la grid de despachos asignando en los cantidades por despachar el valor aprobado en el saldo a despachar
                'de manera que Prepare la info a despachar presente info en la grid en expectativas porque el usuario modificara en campos editables
                ' y esto permita recibir un input esperado
                'Asumiendo que es un BindingSource, DataView, DataTable, etc.
                For Each rowView As DataRowView In Me.GridViewGridViewDespachoItemsPedido.DataSource
                    ' Acceder a los valores de las columnas necesarias
                    Dim v02 As Integer = Convert.ToInt32(rowView("saldo_unidades"))
                    ' Every item of the data source must be a DataRowView. A DBNull balance makes
                    ' Convert.ToInt32 throw, which ends in the generic handler.
                    Dim v06 As Integer = Convert.ToInt32(rowView("saldo_bonificaciones"))

                    ' Modificar los valores de las columnas editables
                    rowView("input_cantidad_unidades_reales_despachada") = v02
                    rowView("input_cantidad_unidades_bonificadas_despachada") = v06
                Next
            End If

        Catch sqlExc As SqlClient.SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, sqlExc.Number, sqlExc.Message, sqlExc.Procedure)
        Catch bpe_P360Exc As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, bpe_P360Exc.errorP360Mensaje, String.Empty, "error")
        Catch generic_exc As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(generic_exc), String.Empty, "Error")
        Finally
            ' The wait form is closed in each catch before the alert is shown, and again here on
            ' every exit path.
            cerrarP360WaitForm()
        End Try
    End Sub
    Private Sub DetallePedido_Click(sender As Object, e As EventArgs)
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            ' vgc_codPedido is an Integer, so its text is never blank; the zero check is what
            ' catches an order not yet focused.
            If String.IsNullOrWhiteSpace(vgc_codPedido.ToString()) OrElse vgc_codPedido = 0 Then
                MessageBox.Show("Por favor, seleccione un pedido.", "Selección requerida", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Return still runs Finally, which closes the wait form opened above.
                Return
            End If

            visualizarReportePedidos(vgc_codPedido)

        Catch sqlExc As SqlClient.SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, sqlExc.Number, sqlExc.Message, sqlExc.Procedure)
        Catch bpe_P360Exc As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, bpe_P360Exc.errorP360Mensaje, String.Empty, "error")
        Catch generic_exc As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(generic_exc), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
    Private Sub HistoricoDespachos_Click(sender As Object, e As EventArgs)
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            If String.IsNullOrWhiteSpace(vgc_codPedido.ToString()) OrElse vgc_codPedido = 0 Then
                MessageBox.Show("Por favor, seleccione un pedido.", "Selección requerida", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If

            visualizarReporteDespachos(vgc_codPedido)

        Catch sqlExc As SqlClient.SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, sqlExc.Number, sqlExc.Message, sqlExc.Procedure)
        Catch bpe_P360Exc As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, bpe_P360Exc.errorP360Mensaje, String.Empty, "error")
        Catch generic_exc As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(generic_exc), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
    Private Sub GridControlPedidos_MouseUp(ByVal sender As Object,
                                            ByVal e As MouseEventArgs) Handles GridViewPedidos.MouseUp,
                                           GridControlPedidos.MouseUp
        Try

            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            Dim info = Me.GridViewPedidos.CalcHitInfo(New System.Drawing.Point(e.X, e.Y))
            If e.Button = MouseButtons.Right Then
                If info.InRow Then
                    ' Only a right-click inside a row updates the stored handle; clicks elsewhere
                    ' keep the previous one.
                    selectedRowIndex = info.RowHandle ' Almacenar el índice de la fila seleccionada
                    Dim estadoPedido As String = Me.GridViewPedidos.GetRowCellValue(info.RowHandle, "estado_pedido").ToString()
                    'despliego un cotextual menu si se hace click con boton derecho 
                    'y el contexto menu depende de cual estado tega el pedido que se clickeo y esta encapsulado en esta rutina
                    PrepararMenuesContextualeParaGridViewPedidos(estadoPedido)
                    ' The menu is rebuilt from the clicked order's state right before it is shown
                    ' at the click point, so its options match that order.
                    Me.menuContextualVisualizacionReportes.Show(Me.GridViewPedidos.GridControl, e.Location)
                End If
            End If

        Catch sqlExc As SqlClient.SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, sqlExc.Number, sqlExc.Message, sqlExc.Procedure)
        Catch bpe_P360Exc As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, bpe_P360Exc.errorP360Mensaje, String.Empty, "error")
        Catch generic_exc As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(generic_exc), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
    Private Sub GridViewPedidos_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles _
        GridViewPedidos.FocusedRowChanged

        Try

            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            ' Verificar si el índice de la fila seleccionada es válido (no es -1)
            If e.FocusedRowHandle >= 0 Then
                ' Negative handles belong to group or new-item rows and carry no order, so only
                ' data rows refresh the dispatch grid.
                Dim cod_pedido_tmp = GridViewPedidos.GetRowCellValue(e.FocusedRowHandle, "cod_pedido")
                'si la pudo parsear de exito entonces actualice la grid view de despachos acorde 
                If Integer.TryParse(Convert.ToString(cod_pedido_tmp), vgc_codPedido) Then
                    ActualizarGridViewDepachoPedidos(vgc_codPedido)
                End If
            End If

        Catch sqlExc As SqlClient.SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, sqlExc.Number, sqlExc.Message, sqlExc.Procedure)
        Catch bpe_P360Exc As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, bpe_P360Exc.errorP360Mensaje, String.Empty, "error")
        Catch generic_exc As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(generic_exc), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub
    Private Sub ActualizarGridViewDepachoPedidos(codPedido As Integer)
        Try

            ' Clearing first guarantees that only codPedido's rows remain, whatever the adapter's
            ' ClearBeforeFill setting is.
            Me.DS_V_REPORTE_HISTORICO_PEDIDOS.V_REPORTE_HISTORICO_PEDIDOS.Clear()
            V_REPORTE_HISTORICO_PEDIDOSTableAdapter.FillByCodPedido(Me.DS_V_REPORTE_HISTORICO_PEDIDOS.V_REPORTE_HISTORICO_PEDIDOS, codPedido)

            'refreso la vista 
            Me.GridViewGridViewDespachoItemsPedido.RefreshData()

            'el modo visualizacion esta activo para el consultor BD
            ConfigurarEstadoCamposdelGridViewDespachoPedido("modo visualizacion")

            'permito modificacion campos en el gridview de despachos por defecto me acomodo al modo parcial donde se puede modificar y hago la salvvedad que los 
            'campos que no son modificables no pueden ser edtiados en su interfaz
            Me.INPUTGridColumnCantidadUnidadesRealesDespachada.OptionsColumn.ReadOnly = False
            ' After every reload the grid returns to view mode with the inputs editable; only the
            ' TOTAL option sets them read-only again.
            Me.INPUTGridColumnCantidadUnidadesBonificadasDespachada.OptionsColumn.ReadOnly = False

        Catch sqlExc As SqlClient.SqlException
            ' These handlers do not close the wait form; the Finally of the calling handler does.
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, sqlExc.Number, sqlExc.Message, sqlExc.Procedure)
        Catch bpe_P360Exc As BusinessP360Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, bpe_P360Exc.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
        End Try
    End Sub
    Private Sub CargarDatosEnPivotGridControl()
        ' A new dataset on each call keeps the pivot's unfiltered history apart from the form's
        ' dataset that feeds the dispatch grid.
        Dim ds_H_pedidos As New DS_V_REPORTE_HISTORICO_PEDIDOS
        Try

            V_REPORTE_HISTORICO_PEDIDOSTableAdapter.Fill(ds_H_pedidos.V_REPORTE_HISTORICO_PEDIDOS)

            'asigno la info al pivotgridcontrol
            PivotGridControlP360AnaliticaPedidos.DataSource = ds_H_pedidos.V_REPORTE_HISTORICO_PEDIDOS

        Catch sqlExc As SqlClient.SqlException
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, sqlExc.Number, sqlExc.Message, sqlExc.Procedure)
        Catch bpe_P360Exc As BusinessP360Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, bpe_P360Exc.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
        End Try
    End Sub
    Private Sub MostrarImagen_Click(sender As Object, e As EventArgs)
        Try

            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            ' selectedRowIndex is the row handle stored by the last right-click on an order row,
            ' not the focused row, so the image is taken from the row the menu was opened on. A
            ' value in archivo_evidencia that is not a byte array fails the cast below and ends in
            ' the generic handler.
            If selectedRowIndex >= 0 Then
                ' Obtener el ID del pedido desde el GridView
                Dim cod_pedido = Me.GridViewPedidos.GetRowCellValue(selectedRowIndex, "cod_pedido")

                ' Obtener el valor BLOB de la columna 'archivo_evidencia'
                Dim archivoEvidenciaBlob = Me.GridViewPedidos.GetRowCellValue(selectedRowIndex, "archivo_evidencia")

                ' Verificamos que el archivo evidencia no sea un DBNull ni un valor nulo
                If Not IsDBNull(archivoEvidenciaBlob) AndAlso archivoEvidenciaBlob IsNot Nothing Then
                    ' Convertimos el valor Blob a un array de bytes
                    Dim bytes As Byte() = CType(archivoEvidenciaBlob, Byte())

                    ' Si el array de bytes no está vacío
                    If bytes.Length > 0 Then
                        ' Usamos un Using para asegurar que el MemoryStream se elimine después de usarlo
                        Using ms As New MemoryStream(bytes)
                            ' Cargar la imagen en memoria
                            Using imagen As Image = Image.FromStream(ms)

                            ' Crear el formulario para mostrar la imagen
                            Using frmVisorImagen As New DevExpress.XtraEditors.XtraForm() With {
                        .Text = $"Imagen del Pedido: {cod_pedido}",
                        .StartPosition = FormStartPosition.CenterScreen,
                        .FormBorderStyle = FormBorderStyle.FixedDialog,
                        .ClientSize = New Size(imagen.Width, imagen.Height)
                    }
                            ' Image.FromStream needs its stream open while the image is in use, so
                            ' the dialog is shown modally inside the Using block and the stream is
                            ' disposed only after it closes. The client area matches the image's
                            ' pixel size, and the fixed border keeps it from being resized.
                            frmVisorImagen.MaximizeBox = False
                            frmVisorImagen.MinimizeBox = False

                            ' Crear el control PictureEdit y asignar la imagen
                            Dim pictureEdit As New DevExpress.XtraEditors.PictureEdit() With {
                        .Dock = DockStyle.Fill,
                        .Image = imagen
                    }
                            ' Configurar propiedades del PictureEdit
                            With pictureEdit.Properties
                                .ReadOnly = True ' Deshabilitar la edición
                                .ShowMenu = False ' Deshabilitar el menú contextual
                                .PictureInterpolationMode = InterpolationMode.High ' Alta calidad
                                .PictureAlignment = ContentAlignment.MiddleCenter
                                ' Squeeze shrinks an image larger than the control to fit and
                                ' shows smaller ones at their own size.
                                .SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
                            End With

                            ' Agrega el PictureEdit al formulario
                            frmVisorImagen.Controls.Add(pictureEdit)

                            ' Mostrar el formulario
                            frmVisorImagen.ShowDialog()
                            End Using
                            End Using
                        End Using
                    Else
                        ' Si el array de bytes está vacío
                        MessageBox.Show("El campo de imagen está presente pero está vacío.", "Información", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Else
                    ' Si no se encuentra la imagen
                    MessageBox.Show("No hay una imagen para mostrar.", "Información", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                ' Si no se ha seleccionado ninguna fila
                MessageBox.Show("Seleccione una fila primero.", "Advertencia", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

        Catch sqlExc As SqlClient.SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, sqlExc.Number, sqlExc.Message, sqlExc.Procedure)
        Catch bpe_P360Exc As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, bpe_P360Exc.errorP360Mensaje, String.Empty, "error")
        Catch generic_exc As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(generic_exc), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
    ''' <summary>
    ''' Applies a column layout to the dispatch grid; modo is compared without regard to case.
    ''' </summary>
    Sub ConfigurarEstadoCamposdelGridViewDespachoPedido(modo As String)
        Dim camposVisibles As List(Of String)
        Dim camposOrden As List(Of String)
        Try

            camposVisibles = New List(Of String)
            camposOrden = New List(Of String)

            ' Define la lista de columnas que deben estar visibles segun el modo
            If modo.ToLower() = "modo despacho" Then
                ' The same list decides both which columns show and their left-to-right order.
                camposVisibles = camposVisiblesySuOrdenPresentacionModoDespacho
                camposOrden = camposVisiblesySuOrdenPresentacionModoDespacho
                'activo control de pocesamiento 
                Me.SimpleButtonProcesarDespacho.Visible = True

            ElseIf modo.ToLower() = "modo visualizacion" Then
                camposVisibles = camposVisiblesySuOrdenVisualizacion
                camposOrden = camposVisiblesySuOrdenVisualizacion
                'desactivo control de pocesamiento 
                Me.SimpleButtonProcesarDespacho.Visible = False
            End If

            ' Recorrer todas las columnas y establecer Visible = False a todas las que no están en la lista
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In Me.GridViewGridViewDespachoItemsPedido.Columns
                ' An unrecognised modo leaves camposVisibles as the empty list, which hides every
                ' column and leaves the process button as it was.
                col.Visible = camposVisibles.Contains(col.FieldName)
            Next

            ' Establecer el VisibleIndex de las columnas visibles
            For i As Integer = 0 To camposOrden.Count - 1
                Dim colName As String = camposOrden(i)
                Dim column As DevExpress.XtraGrid.Columns.GridColumn = Me.GridViewGridViewDespachoItemsPedido.Columns.ColumnByFieldName(colName)
                ' Giving a hidden grid column a VisibleIndex of 0 or more shows it again, so only
                ' columns left visible by the loop above get an index. The index is the list
                ' position: the third name gets 2, and a name with no matching column still uses
                ' up its position.
                If column IsNot Nothing AndAlso column.Visible Then
                    column.VisibleIndex = i
                End If
            Next

        Catch bpe_P360Exc As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, bpe_P360Exc.errorP360Mensaje, String.Empty, "error")
        Catch generic_exc As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(generic_exc), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub
End Class
