''' <summary>
''' Maintains the per-product table of sales cost and NUR values for one version year, shown in an
''' editable grid bound to a typed DataSet, with an item list loaded beside it. Every load and
''' reload goes through preparaInformacion, which uses the year in v_anioBaseNURS; the version
''' combo, sync button and update buttons change or reuse that year. Grid edits stay in the DataSet
''' until the save button writes them through the table adapter or discards them. Stored procedures
''' recalculate columns or sync SKUs for the whole year, after which the grid is reloaded. Printing
''' builds a preview whose header and footer are made in the link's area events.
''' </summary>
Public Class frmCyvetixCostosVentas
    ''' <summary>
    ''' Captures the control layout once at load through FindAllControls and reapplies it on every
    ''' form Resize.
    ''' </summary>
    Private oRedimensionarP360 As New Module_ClasesP360.RedimensionarP360()
    ''' <summary>
    ''' Year of the version being worked on, starting at the current calendar year; the string from
    ''' ToString is converted back to Integer on assignment. The combo, the sync, the column
    ''' updates, reloads and the print header all read it.
    ''' </summary>
    Private v_anioBaseNURS As Integer = DateTime.Now.Year.ToString

    ''' <summary>
    ''' Header and footer texts for the print preview, rebuilt each time the link creates those
    ''' areas.
    ''' </summary>
    Private v_TituloReporte As String
    Private v_MensajeReporte As String


    Private Sub frmCyvetixCostosVentas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Runs before the first data load so the Resize handler has the recorded controls to
            ' scale.
            Me.oRedimensionarP360.FindAllControls(Me)
            ' Mono empties this DataMember in InitializeComponent, where its parent BindingSource is not
            ' bound yet; set again here, the look-up of the item column lists the items.
            VITEMSBindingSource.DataMember = "V_ITEMS"
            Module_CapaAccesoDatos.registraLogConeccionyAccion(vg_usuario, "Ingresó a interface de: configuración Costo de ventas y NUR")
            ' Loads only the rows of the current calendar year, since v_anioBaseNURS has not been
            ' changed yet.
            preparaInformacion(v_anioBaseNURS)
        Catch ex As Exception
            ' Any load failure, including the wrapped one from preparaInformacion, is shown here
            ' and the form stays open.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally

        End Try
    End Sub

    Private Sub ButtonRefresh_CyveTixCostosVenta_Click(sender As Object, e As EventArgs) Handles ButtonRefresh_CyveTixCostosVenta.Click
        Try
            ' Reloading needs the general operator permission; without it only an alert is shown
            ' and the grid keeps its current rows.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                Call abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                ' Reloads from the database for the selected version year, so a combo change made
                ' earlier is kept.
                Call preparaInformacion(v_anioBaseNURS)
                Call cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            Call cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            ' Closes the wait form on every path, whether the reload succeeded, was refused or
            ' failed.
            Call cerrarP360WaitForm()
        End Try
    End Sub
    ''' <summary>
    ''' Pre-fills each new grid row with its year and the logged-in user before the user types
    ''' anything.
    ''' </summary>
    Private Sub DataGridView_CyveTixCostoVentas_tabla_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles DataGridView_CyveTixCostoVentas_tabla.InitNewRow
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                ' Uses the current calendar year, independent of the version chosen in the combo;
                ' for example, with version 2023 selected in 2025, the new row gets ANIO 2025.
                Dim vlv_anio As Integer = DateTime.Now.Year.ToString
                Dim vwl_usuario As String = vg_usuario
                ' sender is the grid view raising the event, so its Columns collection resolves
                ' the column names.
                Dim oview As DevExpress.XtraGrid.Views.Grid.GridView = sender
                DataGridView_CyveTixCostoVentas_tabla.SetRowCellValue(e.RowHandle, oview.Columns("ANIO"), vlv_anio)
                DataGridView_CyveTixCostoVentas_tabla.SetRowCellValue(e.RowHandle, oview.Columns("usuario"), vwl_usuario)
            Else
                ' Without permission the row still exists but ANIO stays empty, so ValidateRow
                ' will reject it when the user leaves it.
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Rejects a row whose ANIO or ITEM_ID is empty, showing an alert and marking the column so the
    ''' grid keeps focus on the row.
    ''' </summary>
    Private Sub DataGridView_CyveTixCostoVentas_tabla_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles DataGridView_CyveTixCostoVentas_tabla.ValidateRow
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = sender
        Dim codigo As String
        Dim column As DevExpress.XtraGrid.Columns.GridColumn = Nothing
        Try
            column = view.Columns("ANIO")
            ' The cell value is converted to String on assignment; a null result counts as empty
            ' in the check below.
            codigo = view.GetRowCellValue(e.RowHandle, column)
            If String.IsNullOrEmpty(codigo) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                ' The column error shows the caption of the missing field next to the standard
                ' incomplete-information text.
                view.SetColumnError(column, My.Resources.mensaje_informacionIncompleta & column.Caption)
            End If
            ' Checked even when ANIO already failed, so both columns can be flagged and the alert
            ' can appear twice for one row.
            column = view.Columns("ITEM_ID")
            codigo = view.GetRowCellValue(e.RowHandle, column)
            If String.IsNullOrEmpty(codigo) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(column, My.Resources.mensaje_informacionIncompleta & column.Caption)
            End If

        Catch ex As Exception
            ' If reading or converting a cell throws, the row is rejected the same way and the
            ' column being read at that moment is flagged.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
            e.Valid = False
            view.SetColumnError(column, My.Resources.mensaje_informacionIncompleta & column.Caption)
        End Try
    End Sub

    ''' <summary>
    ''' Saves or discards every pending change in DS_CyvetixCostodeVentas after asking the user.
    ''' </summary>
    Private Sub bnGrabarInformacionNURCostoVentas_Click(sender As Object, e As EventArgs) Handles bnGrabarInformacionNURCostoVentas.Click
        Dim vlv_mensajeConfirmacion As Integer
        Try
            ' The answer is only evaluated after the pending edit is committed below.
            vlv_mensajeConfirmacion = MsgBox("¿Desea Grabar los cambios efectuados? ", MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
            ' Validate makes the focused control finish its edit, so the grid's current cell
            ' reaches the binding source before EndEdit.
            Me.Validate()
            Call abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
            ' EndEdit pushes the row being edited into the DataTable; a duplicate key can raise
            ' the ConstraintException handled below at this point.
            Me.TNURYCOSTOVENTASBindingSource.EndEdit()
            If vlv_mensajeConfirmacion = MsgBoxResult.Yes Then 'SÍ
                ' Update sends the inserts, updates and deletes pending in the DataSet's table to
                ' the database in one call.
                Me.T_NUR_Y_COSTO_VENTASTableAdapter.Update(Me.DS_CyvetixCostodeVentas)
                ' The logged action name comes from reflection, so it is this handler's own method
                ' name.
                Call Module_CapaAccesoDatos.registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodBase.GetCurrentMethod.Name)
                Call despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
            ElseIf vlv_mensajeConfirmacion = MsgBoxResult.No Then 'NO
                ' RejectChanges rolls back the whole DataSet to its last loaded or saved state,
                ' including the row EndEdit just committed.
                Me.DS_CyvetixCostodeVentas.RejectChanges()
            End If
            Call cerrarP360WaitForm()
        Catch ex As SqlClient.SqlException
            Call cerrarP360WaitForm()
            ' Database errors go to the shared SQL alert with their error number, message and
            ' procedure name, and are not rethrown.
            Call gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex.Number, ex.Message, ex.Procedure)
        Catch ex As Exception
            Call cerrarP360WaitForm()
            ' The DataSet raises ConstraintException when a row breaks one of its constraints,
            ' shown here as the same item being entered twice for the period.
            If TypeOf ex Is System.Data.ConstraintException Then
                Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Información duplicada en el Ítem para el periodo determinado", String.Empty, "Alerta")
            Else
                Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End If
            ' Other errors keep every unsaved change in the DataSet too, so the user can correct
            ' them and save again.
        Finally
            ' Closes the wait form after either save branch or any error.
            Call cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub frmCyvetixCostosVentas_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        ' Rescales every control recorded at load to the new form size.
        oRedimensionarP360.ResizeAllControls(Me)
    End Sub

    ''' <summary>
    ''' Runs on CheckedChanged, so each toggle of the button, on or off, opens a new preview.
    ''' </summary>
    Private Sub btnImprimeInformacionCostosyNur_CheckedChanged(sender As Object, e As EventArgs) Handles btnImprimeInformacionCostosyNur.CheckedChanged
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                Call abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Call Module_CapaAccesoDatos.registraLogConeccionyAccion(vg_usuario, "Impresión cubo o dashboard: Grid Configuración Zonas de Visita de la Fuerza de Ventas")
                ' CreateDocument builds the printable pages from the linked component and raises
                ' the header and footer area events below; ShowPreview then displays the result.
                Me.PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl.CreateDocument()
                Me.PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl.ShowPreview()
                Call cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            Call cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            Call cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Switches the working version to the year chosen in the combo and reloads the grid for it.
    ''' </summary>
    Private Sub cmbVersionNurPlanyCostosVenta_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbVersionNurPlanyCostosVenta.SelectedIndexChanged
        Dim vlv_tituloDespliegueManualSkus As String
        Try
            ' CShort parses the combo text, for example "2024" becomes 2024; text that is not a
            ' number or is above 32767 throws and is reported by the catch.
            v_anioBaseNURS = CShort(cmbVersionNurPlanyCostosVenta.Text)
            Call abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
            ' With "9999" selected, preparaInformacion takes its plain Fill branch instead of
            ' filtering by year.
            Call preparaInformacion(v_anioBaseNURS)
            vlv_tituloDespliegueManualSkus = String.Empty
            ' The label keeps showing the working version until another one is chosen.
            vlv_tituloDespliegueManualSkus = "Usted está trabajando con la versión de 'Costos y NUR': " & cmbVersionNurPlanyCostosVenta.Text
            lblAnioMesSeleccionados.Text = vlv_tituloDespliegueManualSkus
            Call cerrarP360WaitForm()
            ' The confirmation is shown after the wait form closes, so it is not hidden behind it.
            Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, vlv_tituloDespliegueManualSkus, String.Empty, "Informacion")
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            Call cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Reloads both the item list and the cost and NUR table, the second one filtered by p_anio.
    ''' </summary>
    Private Sub preparaInformacion(ByVal p_anio As Integer)
        Try
            ' A value of 9999 uses the adapter's plain Fill; any other value goes through
            ' FillByAnio with that year.
            If p_anio = 9999 Then
                ' The item list is filled first in both branches, so the item column's look-up has
                ' its values when the cost rows arrive.
                Me.V_ITEMSTableAdapter.Fill(Me.DS_V_ITEMS.V_ITEMS)
                Me.T_NUR_Y_COSTO_VENTASTableAdapter.Fill(Me.DS_CyvetixCostodeVentas.T_NUR_Y_COSTO_VENTAS)
            Else
                Me.V_ITEMSTableAdapter.Fill(Me.DS_V_ITEMS.V_ITEMS)
                Me.T_NUR_Y_COSTO_VENTASTableAdapter.FillByAnio(Me.DS_CyvetixCostodeVentas.T_NUR_Y_COSTO_VENTAS, p_anio)
            End If
        Catch ex As Exception
            ' Rethrows with a general message while keeping the original error as the inner
            ' exception for the caller's alert.
            Throw New Exception(My.Resources.mensaje_alertaEjecucionProceso, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the SKU sync stored procedure for the selected version year and then reloads the grid.
    ''' </summary>
    Private Sub btnSincronizarCostosyNur_CheckedChanged(sender As Object, e As EventArgs) Handles btnSincronizarCostosyNur.CheckedChanged
        Dim vlv_mensajeConfirmacion As Integer
        Dim vlv_titulo As String
        Try
            ' Without a version in the combo, the user is alerted and the combo is coloured to
            ' point at it.
            If String.IsNullOrEmpty(cmbVersionNurPlanyCostosVenta.Text) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Debe seleccionar una versión válida de 'NUR y Costos de Venta'.", String.Empty, "Alerta")
                ' The colour comes from a color name held in a shared setting.
                cmbVersionNurPlanyCostosVenta.BackColor = Color.FromName(vg_colorFondoOpcionSugeridaaSeleccionarCallToActionP360)
                Exit Sub
            End If
            ' Takes the year from the combo again, so the sync always uses what is displayed even
            ' if v_anioBaseNURS held another value.
            v_anioBaseNURS = CShort(cmbVersionNurPlanyCostosVenta.Text)
            vlv_titulo = "Con esta acción va a sincronizar los SKUs para determinar los costos de Venta y NUR de los mismos, para el año " & Me.v_anioBaseNURS.ToString & ". Desea proceder?"
            vlv_mensajeConfirmacion = MsgBox(vlv_titulo, MsgBoxStyle.YesNoCancel, "Sincronizar SKUs.")
            ' Cancel, No or closing the dialog all return here before the wait form opens, so
            ' nothing needs closing.
            If vlv_mensajeConfirmacion <> MsgBoxResult.Yes Then
                Exit Sub
            Else
                Call abrirP360WaitForm("Sincronización de los SKUs para determinar los costos de Venta y NUR...")
            End If
            ' The database work is done for the whole year; the reload below then shows the synced
            ' rows.
            Call DB_SincronizarSKUS_CyveTixCostosVenta(Me.v_anioBaseNURS)
            Call preparaInformacion(v_anioBaseNURS)
            Call Module_CapaAccesoDatos.registraLogConeccionyAccion(vg_usuario, "Sincronizó  los SKUs para determinar los costos de Venta y NUR: " & Me.v_anioBaseNURS.ToString)
            Call cerrarP360WaitForm()
            Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto, "Sincronización finalizada. La sincronización ha sido efectuada satisfactoriamente, revise los resultados.", String.Empty, "Informacion")
        Catch ex As BusinessP360Exception
            'Incorporando control para excepciones propias del negocio: Excepciones de Negocio Pharma360
            Call cerrarP360WaitForm()
            ' Business exceptions show their own message instead of the exception text.
            Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            Call cerrarP360WaitForm()
            Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            Call cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Builds the print footer from the report title, the deployment's laboratory and a resource
    ''' text.
    ''' </summary>
    Private Sub PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl_CreateMarginalFooterArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl.CreateMarginalFooterArea
        v_MensajeReporte = My.Resources.recurso_titulo_Pivot_CostosyNur & " - " & vg_laboratorio_implementacion & " - " & My.Resources.recurso_Galteria_paginaWebGalteria
        Call CreaPiepaginaReportePivots(v_MensajeReporte, e)
    End Sub

    Private Sub PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl_CreateMarginalHeaderArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLinkT_POBLACIONXREPRESXVISITAGridControl.CreateMarginalHeaderArea
        ' The header includes v_anioBaseNURS, so the preview shows the version selected when the
        ' document was created.
        v_TituloReporte = My.Resources.recurso_titulo_Pivot_CostosyNur & " Versión: " & v_anioBaseNURS.ToString & " - " & vg_laboratorio_implementacion
        Call CreaCabeceraReportePivots(v_TituloReporte, e)
    End Sub

    ''' <summary>
    ''' Recalculates one column for the whole selected year through a stored procedure, after
    ''' confirmation, and reloads the grid.
    ''' </summary>
    Private Sub CheckButtonUpdateCostoVentasFromNurSellIN_CheckedChanged(sender As Object, e As EventArgs) Handles CheckButtonUpdateCostoVentasFromNurSellIN.CheckedChanged
        ' Name of the database column the procedure overwrites; only this name and the label below
        ' differ between the three update handlers.
        Dim vlv_columnaÁctualizarNUR = "COSTO_UNITARIO_VENTA_METODO2"
        Dim vlv_Costo As String = "'NUR Costo de ventas ($)'"
        Try
            If Not String.IsNullOrEmpty(v_anioBaseNURS) Then
                Dim vlv_mensajeConfirmacion As Integer = MsgBox("Usted va a actualizar la información del " & vlv_Costo & ", para todo el año " & v_anioBaseNURS & ", tomando como base la información registrada en el campo '" & "NUR Sell IN ($)" & "'. ¿Este cambio es irreversible y actualizará la información manual, desea proceder?", MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                If vlv_mensajeConfirmacion = MsgBoxResult.Yes Then 'SÍ
                    Call abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                    Call Module_CapaAccesoDatos.registraLogConeccionyAccion(vg_usuario, "Actualizó la información de " & vlv_Costo & ", del año: " & v_anioBaseNURS & "tomando como base la información registrada en el campo '" & "Costo de ventas ($)" & "'")
                    ' Works on the database directly, so unsaved grid edits are not part of the
                    ' calculation.
                    Call DB_ActualizarValoresNURBasadoenNURSelIN(vlv_columnaÁctualizarNUR, Me.v_anioBaseNURS)
                    ' Reloading shows the values the procedure wrote.
                    Call preparaInformacion(v_anioBaseNURS)
                    Call cerrarP360WaitForm()
                    despliegaAlertaP360(Me, My.Resources.mensaje_procesamientoCorrecto, "Se ha actualizado satisfactoriamente la información del " & vlv_Costo, String.Empty, My.Resources.info_icon32)
                ElseIf vlv_mensajeConfirmacion = MsgBoxResult.No Then 'NO
                End If
            Else
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "No es posibe efectuar configuración, seleccione un periodo válida", String.Empty, "Informacion")
            End If

        Catch ex As BusinessP360Exception
            'Incorporando control para excepciones propias del negocio: Excepciones de Negocio Pharma360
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
    ''' Same flow as the sales cost update, aimed at the budget NUR column.
    ''' </summary>
    Private Sub CheckButtonUpdateNurPresupuestoFromNurSellIN_CheckedChanged(sender As Object, e As EventArgs) Handles CheckButtonUpdateNurPresupuestoFromNurSellIN.CheckedChanged
        ' Target column passed to the same stored procedure.
        Dim vlv_columnaÁctualizarNUR = "NUR_PRESUPUESTO"
        Dim vlv_NURPresupuesto As String = "'NUR Presupuesto ($)'"
        Try
            If Not String.IsNullOrEmpty(v_anioBaseNURS) Then
                Dim vlv_mensajeConfirmacion As Integer = MsgBox("Usted va a actualizar la información del " & vlv_NURPresupuesto & ", para todo el año " & v_anioBaseNURS & ", tomando como base la información registrada en el campo '" & "NUR Sell IN ($)" & "'. ¿Este cambio es irreversible y actualizará la información manual, desea proceder?", MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                If vlv_mensajeConfirmacion = MsgBoxResult.Yes Then 'SÍ
                    Call abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                    Call Module_CapaAccesoDatos.registraLogConeccionyAccion(vg_usuario, "Actualizó la información de " & vlv_NURPresupuesto & ", del año: " & v_anioBaseNURS & "tomando como base la información registrada en el campo '" & "Costo de ventas ($)" & "'")
                    Call DB_ActualizarValoresNURBasadoenNURSelIN(vlv_columnaÁctualizarNUR, Me.v_anioBaseNURS)
                    Call preparaInformacion(v_anioBaseNURS)
                    Call cerrarP360WaitForm()
                    despliegaAlertaP360(Me, My.Resources.mensaje_procesamientoCorrecto, "Se ha actualizado satisfactoriamente la información del " & vlv_NURPresupuesto, String.Empty, My.Resources.info_icon32)
                ElseIf vlv_mensajeConfirmacion = MsgBoxResult.No Then 'NO
                End If
            Else
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "No es posibe efectuar configuración, seleccione un periodo válida", String.Empty, "Informacion")
            End If

        Catch ex As BusinessP360Exception
            'Incorporando control para excepciones propias del negocio: Excepciones de Negocio Pharma360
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
    ''' Same flow again, aimed at the rotation column shown as NUR Sell OUT and Stock.
    ''' </summary>
    Private Sub CheckButtonUpdateNurSellOUTandStockFromNurSellIN_CheckedChanged(sender As Object, e As EventArgs) Handles CheckButtonUpdateNurSellOUTandStockFromNurSellIN.CheckedChanged
        ' Target column passed to the same stored procedure.
        Dim vlv_columnaÁctualizarNUR = "NUR_ROTACION"
        Dim vlv_NURSellOUTandStock As String = "'NUR Sell OUT & Stock ($)'"
        Try
            If Not String.IsNullOrEmpty(v_anioBaseNURS) Then
                Dim vlv_mensajeConfirmacion As Integer = MsgBox("Usted va a actualizar la información del " & vlv_NURSellOUTandStock & ", para todo el año " & v_anioBaseNURS & ", tomando como base la información registrada en el campo '" & "NUR Sell IN ($)" & "'. ¿Este cambio es irreversible y actualizará la información manual, desea proceder?", MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                If vlv_mensajeConfirmacion = MsgBoxResult.Yes Then 'SÍ
                    Call abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                    Call Module_CapaAccesoDatos.registraLogConeccionyAccion(vg_usuario, "Actualizó la información de " & vlv_NURSellOUTandStock & ", del año: " & v_anioBaseNURS & "tomando como base la información registrada en el campo '" & "Costo de ventas ($)" & "'")
                    Call DB_ActualizarValoresNURBasadoenNURSelIN(vlv_columnaÁctualizarNUR, Me.v_anioBaseNURS)
                    Call preparaInformacion(v_anioBaseNURS)
                    Call cerrarP360WaitForm()
                    despliegaAlertaP360(Me, My.Resources.mensaje_procesamientoCorrecto, "Se ha actualizado satisfactoriamente la información del " & vlv_NURSellOUTandStock, String.Empty, My.Resources.info_icon32)
                ElseIf vlv_mensajeConfirmacion = MsgBoxResult.No Then 'NO
                End If
            Else
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "No es posibe efectuar configuración, seleccione un periodo válida", String.Empty, "Informacion")
            End If

        Catch ex As BusinessP360Exception
            'Incorporando control para excepciones propias del negocio: Excepciones de Negocio Pharma360
            Call cerrarP360WaitForm()
            Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            Call cerrarP360WaitForm()
            Call despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            Call cerrarP360WaitForm()
        End Try
    End Sub
End Class
