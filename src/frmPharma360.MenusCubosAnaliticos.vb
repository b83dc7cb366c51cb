' Adds context-menu items and cell highlighting to the main form's analytical pivot grids and to
' the doctor panel grid. Each pivot PopupMenuShowing handler builds its menu while the wait form
' is shown. Header menus on calculated fields get an expression-editor item, and value or cell
' hits get a custom-field item. On the prescriptions-audit grid, the handler also finds the
' doctor's name and code from the clicked value or cell and stores the clicked row in
' _highlightRowIndex, which CustomDrawCell reads to paint that row. The doctor-profile item opens
' frmPerfilPrescriptivoMedico with the code and name, and GridView_PanelMedico offers the same
' item from the row's cells.
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraScheduler
Imports Pharma360.My.Resources

Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Declared WithEvents so that the Handles clause on the rotation-plan popup handler below can
    ''' bind to this grid's PopupMenuShowing event.
    ''' </summary>
    Friend WithEvents PivotGridControl_PlanVentasRotacion As PivotGridControl

#Region "Cubos Analíticos"

#Region "FACT_Auditoría de Prescripciones"
    ''' <summary>
    ''' Paints every cell of the row whose index equals _highlightRowIndex with _highlightBackColor
    ''' and bold text. The index is set by the popup handler below when the user right-clicks a data
    ''' cell.
    ''' </summary>
    Private Sub PivotGridControl_AuditoriaPrescripcionesFACT_CustomDrawCell(sender As Object, e As PivotCustomDrawCellEventArgs) Handles PivotGridControl_AuditoriaPrescripcionesFACT.CustomDrawCell
        Dim pivot = PivotGridControl_AuditoriaPrescripcionesFACT
        Dim rowIndex As Integer

        ' While an asynchronous pivot operation is running, the row index comes from
        ' ThreadSafeArgs instead of e. If those are not available, the cell keeps its default
        ' appearance.
        If pivot.IsAsyncInProgress Then
            Dim threadSafeArgs = e.ThreadSafeArgs
            If threadSafeArgs Is Nothing Then Return
            rowIndex = threadSafeArgs.RowIndex
        Else
            rowIndex = e.RowIndex
        End If

        ' A negative _highlightRowIndex means nothing is highlighted. For example, after a
        ' right-click on a cell in row 3 the value is 3, so each cell of row 3 in every column is
        ' drawn bold on the highlight colour.
        If _highlightRowIndex >= 0 AndAlso rowIndex = _highlightRowIndex Then
            e.Appearance.BackColor = _highlightBackColor
            e.Appearance.FontStyleDelta = System.Drawing.FontStyle.Bold
        End If

    End Sub

    ''' <summary>
    ''' Builds the prescriptions-audit context menu. The doctor is looked up from a clicked doctor
    ''' field value first, and from a clicked data cell only if that gives no name. Whichever path
    ''' succeeds decides whether the profile item or the custom-field item is added.
    ''' </summary>
    Private Sub PivotGridControl_AuditoriaPrescripcionesFACT_PopupMenuShowing(ByVal sender As Object, ByVal e As DevExpress.XtraPivotGrid.PopupMenuShowingEventArgs) Handles PivotGridControl_AuditoriaPrescripcionesFACT.PopupMenuShowing
        Try
            ' The wait form stays up while the menu is built and is closed in Finally, so it also
            ' closes when an exception is caught.
            abrirP360WaitForm(Resources.mensaje_procesandoInformacion)
            Dim myPivotGrid As PivotGridControl = PivotGridControl_AuditoriaPrescripcionesFACT
            Dim hitInfo As PivotGridHitInfo = e.HitInfo
            Dim Item As DevExpress.Utils.Menu.DXMenuItem
            ' Only header menus of unbound (calculated) fields get the expression-editor item. The
            ' lambda captures e.Field, so the editor opens on the field whose header was clicked.
            If e.MenuType = PivotGridMenuType.Header AndAlso e.Field IsNot Nothing Then
                If e.Field.UnboundType <> DevExpress.Data.UnboundColumnType.Bound Then
                    Item = New DevExpress.Utils.Menu.DXMenuItem("Abrir Editor de Expresiones", Sub() MostrarEditorDeExpresiones(myPivotGrid, e.Field, Me))
                    Item.BeginGroup = True
                    e.Menu.Items.Add(Item)
                End If
            End If

            Dim medico As String = Nothing
            Dim codigoMedico As String = Nothing

            ' Both fields are looked up by name. If either is not in the grid the lookup gives
            ' Nothing, and the matching name or code search below is skipped.
            Dim fieldMedico As PivotGridField = myPivotGrid.Fields("rx_fieldmedico")
            Dim fieldCodigoMedico As PivotGridField = myPivotGrid.Fields("rx_fieldcodmedico")

            ' First path: the click hit a field value, and the field is the doctor field itself.
            ' The displayed value becomes the name, and the code comes from the records under that
            ' value.
            If hitInfo IsNot Nothing AndAlso hitInfo.ValueInfo IsNot Nothing Then
                Dim field = hitInfo.ValueInfo.Field
                If field IsNot Nothing AndAlso fieldMedico IsNot Nothing AndAlso field Is fieldMedico Then
                    Dim valorMedico = hitInfo.ValueInfo.Value
                    If valorMedico IsNot Nothing Then
                        medico = valorMedico.ToString()
                    End If

                    If fieldCodigoMedico IsNot Nothing Then
                        ' The drill-down asks only for the code column and reads at most 1000
                        ' underlying records.
                        Dim ds = hitInfo.ValueInfo.CreateDrillDownDataSource(1000, New List(Of String)({fieldCodigoMedico.FieldName}))
                        If ds IsNot Nothing AndAlso ds.RowCount > 0 Then
                            ' The first record with a non-blank code wins. If every record has a
                            ' blank code, codigoMedico stays Nothing and the profile item will
                            ' warn when clicked.
                            For i = 0 To ds.RowCount - 1
                                Dim codigoObj As Object = ds(i)(fieldCodigoMedico)
                                Dim codigo As String = If(codigoObj Is Nothing, Nothing, codigoObj.ToString())
                                If Not String.IsNullOrWhiteSpace(codigo) Then
                                    codigoMedico = codigo
                                    Exit For
                                End If
                            Next
                        End If
                    End If
                End If
            End If

            ' Second path: it runs only when no name was found and the click hit a data cell. The
            ' row index is stored and the grid is invalidated so that CustomDrawCell repaints the
            ' clicked row as highlighted.
            If String.IsNullOrWhiteSpace(medico) AndAlso hitInfo IsNot Nothing AndAlso hitInfo.CellInfo IsNot Nothing Then
                _highlightRowIndex = hitInfo.CellInfo.RowIndex
                myPivotGrid.Invalidate()
                If fieldMedico IsNot Nothing Then
                    ' The doctor name is taken from the cell's own row and column context. If that
                    ' gives Nothing, medico stays empty and no profile item is added.
                    Dim valorMedico = hitInfo.CellInfo.GetFieldValue(fieldMedico)
                    If valorMedico IsNot Nothing Then
                        medico = valorMedico.ToString()
                    End If
                End If

                If fieldCodigoMedico IsNot Nothing Then
                    Dim columnIndex = hitInfo.CellInfo.ColumnIndex
                    Dim rowIndex = hitInfo.CellInfo.RowIndex
                    Dim customColumns = New List(Of String)({fieldCodigoMedico.FieldName})
                    ' This drill-down uses the cell's column and row indexes and has the same
                    ' 1000-record limit and first-non-blank rule as the value path.
                    Dim ds = myPivotGrid.CreateDrillDownDataSource(columnIndex, rowIndex, 1000, customColumns)
                    If ds IsNot Nothing AndAlso ds.RowCount > 0 Then
                        For i = 0 To ds.RowCount - 1
                            Dim codigoObj As Object = ds(i)(fieldCodigoMedico)
                            Dim codigo As String = If(codigoObj Is Nothing, Nothing, codigoObj.ToString())
                            If Not String.IsNullOrWhiteSpace(codigo) Then
                                codigoMedico = codigo
                                Exit For
                            End If
                        Next
                    End If
                End If
            End If

            ' A profile item is added only when a name was found. The code may still be missing,
            ' and that is checked when the item is clicked, not now.
            If Not String.IsNullOrWhiteSpace(medico) Then
                Dim nombreMedico As String = medico
                ' A Nothing code becomes an empty string here, so the click handler only has to
                ' test for blank text.
                Dim codigoMedicoFinal As String = If(codigoMedico, "")
                Dim perfilItem = New DevExpress.Utils.Menu.DXMenuItem($"Ver perfil prescriptivo: {nombreMedico}",
                                       Sub()
                                           Try
                                               ' Without a code the profile cannot be opened, so
                                               ' the user gets an alert instead of the form.
                                               If String.IsNullOrWhiteSpace(codigoMedicoFinal) Then
                                                   despliegaAlertaP360yMessageBox(Me, Resources.mensaje_alertaEjecucionProceso, "No se pudo obtener el código del médico seleccionado.", String.Empty, "Alerta")
                                                   Return
                                               End If

                                               ' A new profile form is created on every click and
                                               ' is given the code first and the name second.
                                               Dim frm As New frmPerfilPrescriptivoMedico
                                               frm.Show(codigoMedicoFinal, nombreMedico)
                                           Catch ex As Exception
                                               despliegaAlertaP360yMessageBox(Me, Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
                                           End Try
                                       End Sub)
                perfilItem.BeginGroup = True
                e.Menu.Items.Add(perfilItem)
            End If

            ' The custom-field item appears only on value or cell hits where no doctor was
            ' resolved. A right-click on a doctor therefore shows the profile item instead.
            If hitInfo IsNot Nothing AndAlso
               (hitInfo.HitTest = PivotGridHitTest.Value OrElse hitInfo.HitTest = PivotGridHitTest.Cell) AndAlso
               String.IsNullOrWhiteSpace(medico) Then
                ' The lambda captures this grid, so the calculated field is created on the
                ' prescriptions-audit cube.
                Dim itemCampoPersonalizado = New DevExpress.Utils.Menu.DXMenuItem($"Creación de campo personalizado para cubo analítico", Sub() CrearCampoCalculado(myPivotGrid))
                itemCampoPersonalizado.BeginGroup = True
                e.Menu.Items.Add(itemCampoPersonalizado)
            End If
        Catch ex As Exception
            ' Errors while building the menu are shown to the user. Items already added before the
            ' failure stay in e.Menu.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
#End Region

#Region "FACT_Auditoría de Mercado"
    ''' <summary>
    ''' Market-audit menu: the same header and custom-field items as the prescriptions grid, but
    ''' with no doctor lookup or row highlighting.
    ''' </summary>
    Private Sub PivotGridControl_AuditoriaMercadoFACT_PopupMenuShowing(ByVal sender As Object, ByVal e As DevExpress.XtraPivotGrid.PopupMenuShowingEventArgs) Handles PivotGridControl_AuditoriaMercadoFACT.PopupMenuShowing
        Try
            abrirP360WaitForm(Resources.mensaje_procesandoInformacion)
            Dim myPivotGrid As PivotGridControl = PivotGridControl_AuditoriaMercadoFACT
            Dim hitInfo As PivotGridHitInfo = e.HitInfo
            Dim Item As DevExpress.Utils.Menu.DXMenuItem
            If e.MenuType = PivotGridMenuType.Header AndAlso e.Field IsNot Nothing Then
                If e.Field.UnboundType <> DevExpress.Data.UnboundColumnType.Bound Then
                    Item = New DevExpress.Utils.Menu.DXMenuItem("Abrir Editor de Expresiones", Sub() MostrarEditorDeExpresiones(myPivotGrid, e.Field, Me))
                    Item.BeginGroup = True
                    e.Menu.Items.Add(Item)
                End If
            End If

            ' Any right-click on a field value or a data cell offers the custom-field item,
            ' whatever field was hit.
            If hitInfo IsNot Nothing AndAlso (hitInfo.HitTest = PivotGridHitTest.Value OrElse hitInfo.HitTest = PivotGridHitTest.Cell) Then
                Dim campoPersonalizado = New DevExpress.Utils.Menu.DXMenuItem($"Creación de campo personalizado para cubo analítico", Sub() CrearCampoCalculado(myPivotGrid))
                campoPersonalizado.BeginGroup = True
                e.Menu.Items.Add(campoPersonalizado)
            End If
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
#End Region

#Region "Plan_Visual_Ventas_Rotacion"
    ''' <summary>
    ''' Sales-rotation plan menu with the same two items. It works on the grid declared WithEvents
    ''' at the top of this class.
    ''' </summary>
    Private Sub PivotGridControl_PlanVentasRotacion_PopupMenuShowing(ByVal sender As Object, ByVal e As DevExpress.XtraPivotGrid.PopupMenuShowingEventArgs) Handles PivotGridControl_PlanVentasRotacion.PopupMenuShowing
        Try
            abrirP360WaitForm(Resources.mensaje_procesandoInformacion)
            Dim myPivotGrid As PivotGridControl = PivotGridControl_PlanVentasRotacion
            Dim hitInfo As PivotGridHitInfo = e.HitInfo
            Dim Item As DevExpress.Utils.Menu.DXMenuItem
            If e.MenuType = PivotGridMenuType.Header AndAlso e.Field IsNot Nothing Then
                If e.Field.UnboundType <> DevExpress.Data.UnboundColumnType.Bound Then
                    Item = New DevExpress.Utils.Menu.DXMenuItem("Abrir Editor de Expresiones", Sub() MostrarEditorDeExpresiones(myPivotGrid, e.Field, Me))
                    Item.BeginGroup = True
                    e.Menu.Items.Add(Item)
                End If
            End If

            ' Both the value and cell hit tests qualify. Right-clicks on headers or empty areas do
            ' not get the custom-field item.
            If hitInfo IsNot Nothing AndAlso (hitInfo.HitTest = PivotGridHitTest.Value OrElse hitInfo.HitTest = PivotGridHitTest.Cell) Then
                Dim campoPersonalizado = New DevExpress.Utils.Menu.DXMenuItem($"Creación de campo personalizado para cubo analítico", Sub() CrearCampoCalculado(myPivotGrid))
                campoPersonalizado.BeginGroup = True
                e.Menu.Items.Add(campoPersonalizado)
            End If
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
#End Region

#Region "Plan_Visual_Rotacion_FACT"
    ''' <summary>
    ''' Rotation cube menu: the header expression-editor item and the value or cell custom-field
    ''' item, both bound to PivotGridControl_RotacionFACT.
    ''' </summary>
    Private Sub PivotGridControl_RotacionFACT_PopupMenuShowing(ByVal sender As Object, ByVal e As DevExpress.XtraPivotGrid.PopupMenuShowingEventArgs) Handles PivotGridControl_RotacionFACT.PopupMenuShowing
        Try
            abrirP360WaitForm(Resources.mensaje_procesandoInformacion)
            Dim myPivotGrid As PivotGridControl = PivotGridControl_RotacionFACT
            Dim hitInfo As PivotGridHitInfo = e.HitInfo
            Dim Item As DevExpress.Utils.Menu.DXMenuItem
            If e.MenuType = PivotGridMenuType.Header AndAlso e.Field IsNot Nothing Then
                If e.Field.UnboundType <> DevExpress.Data.UnboundColumnType.Bound Then
                    Item = New DevExpress.Utils.Menu.DXMenuItem("Abrir Editor de Expresiones", Sub() MostrarEditorDeExpresiones(myPivotGrid, e.Field, Me))
                    Item.BeginGroup = True
                    e.Menu.Items.Add(Item)
                End If
            End If

            ' The custom-field lambda captures PivotGridControl_RotacionFACT, so the new field is
            ' added to this cube.
            If hitInfo IsNot Nothing AndAlso (hitInfo.HitTest = PivotGridHitTest.Value OrElse hitInfo.HitTest = PivotGridHitTest.Cell) Then
                Dim campoPersonalizado = New DevExpress.Utils.Menu.DXMenuItem($"Creación de campo personalizado para cubo analítico", Sub() CrearCampoCalculado(myPivotGrid))
                campoPersonalizado.BeginGroup = True
                e.Menu.Items.Add(campoPersonalizado)
            End If
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
#End Region

#Region "Plan Cuantitativo"
    ''' <summary>
    ''' Quantitative sales plan menu with the same item rules, applied to
    ''' PivotGridControl_VentasFACT.
    ''' </summary>
    Private Sub PivotGridControl_VentasFACT_PopupMenuShowing(ByVal sender As Object, ByVal e As DevExpress.XtraPivotGrid.PopupMenuShowingEventArgs) Handles PivotGridControl_VentasFACT.PopupMenuShowing
        Try
            abrirP360WaitForm(Resources.mensaje_procesandoInformacion)
            Dim myPivotGrid As PivotGridControl = PivotGridControl_VentasFACT
            Dim hitInfo As PivotGridHitInfo = e.HitInfo
            Dim Item As DevExpress.Utils.Menu.DXMenuItem
            If e.MenuType = PivotGridMenuType.Header AndAlso e.Field IsNot Nothing Then
                If e.Field.UnboundType <> DevExpress.Data.UnboundColumnType.Bound Then
                    Item = New DevExpress.Utils.Menu.DXMenuItem("Abrir Editor de Expresiones", Sub() MostrarEditorDeExpresiones(myPivotGrid, e.Field, Me))
                    Item.BeginGroup = True
                    e.Menu.Items.Add(Item)
                End If
            End If

            ' A value or cell hit is required for the custom-field item, as in the other cubes.
            If hitInfo IsNot Nothing AndAlso (hitInfo.HitTest = PivotGridHitTest.Value OrElse hitInfo.HitTest = PivotGridHitTest.Cell) Then
                Dim campoPersonalizado = New DevExpress.Utils.Menu.DXMenuItem($"Creación de campo personalizado para cubo analítico", Sub() CrearCampoCalculado(myPivotGrid))
                campoPersonalizado.BeginGroup = True
                e.Menu.Items.Add(campoPersonalizado)
            End If
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
#End Region

#Region "Plan_Visita"
    ''' <summary>
    ''' Visit plan menu: the same expression-editor and custom-field items for
    ''' PivotGridControl_Plan, wrapped in the wait form.
    ''' </summary>
    Private Sub PivotGridControl_Plan_PopupMenuShowing(ByVal sender As Object, ByVal e As DevExpress.XtraPivotGrid.PopupMenuShowingEventArgs) Handles PivotGridControl_Plan.PopupMenuShowing
        Try
            abrirP360WaitForm(Resources.mensaje_procesandoInformacion)
            Dim myPivotGrid As PivotGridControl = PivotGridControl_Plan
            Dim hitInfo As PivotGridHitInfo = e.HitInfo
            Dim Item As DevExpress.Utils.Menu.DXMenuItem
            If e.MenuType = PivotGridMenuType.Header AndAlso e.Field IsNot Nothing Then
                If e.Field.UnboundType <> DevExpress.Data.UnboundColumnType.Bound Then
                    Item = New DevExpress.Utils.Menu.DXMenuItem("Abrir Editor de Expresiones", Sub() MostrarEditorDeExpresiones(myPivotGrid, e.Field, Me))
                    Item.BeginGroup = True
                    e.Menu.Items.Add(Item)
                End If
            End If

            ' The custom-field item is added only for value or cell hits on this grid.
            If hitInfo IsNot Nothing AndAlso (hitInfo.HitTest = PivotGridHitTest.Value OrElse hitInfo.HitTest = PivotGridHitTest.Cell) Then
                Dim campoPersonalizado = New DevExpress.Utils.Menu.DXMenuItem($"Creación de campo personalizado para cubo analítico", Sub() CrearCampoCalculado(myPivotGrid))
                campoPersonalizado.BeginGroup = True
                e.Menu.Items.Add(campoPersonalizado)
            End If
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
#End Region

#End Region

    ''' <summary>
    ''' Doctor panel row menu. It reads the doctor name and audit code straight from the
    ''' right-clicked row's cells and offers the same profile item as the prescriptions cube. No
    ''' wait form is shown here.
    ''' </summary>
    Private Sub GridView_PanelMedico_PopupMenuShowing(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles GridView_PanelMedico.PopupMenuShowing
        Try
            If e.MenuType = DevExpress.XtraGrid.Views.Grid.GridMenuType.Row Then
                Dim view As DevExpress.XtraGrid.Views.Grid.GridView = GridView_PanelMedico
                Dim hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = e.HitInfo
                ' Only rows with a non-negative handle count. The negative handles used for group
                ' rows and other special rows get no profile item.
                If hitInfo IsNot Nothing AndAlso hitInfo.RowHandle >= 0 Then
                    Dim nombreMedico As String = Nothing
                    Dim codigoMedico As String = Nothing

                    ' The values are read by column field name. A missing or null value leaves the
                    ' name or code as Nothing.
                    Dim nombreObj As Object = view.GetRowCellValue(hitInfo.RowHandle, "nombre_medico")
                    If nombreObj IsNot Nothing Then nombreMedico = nombreObj.ToString()

                    Dim codigoObj As Object = view.GetRowCellValue(hitInfo.RowHandle, "cod_medico_auditoria")
                    If codigoObj IsNot Nothing Then codigoMedico = codigoObj.ToString()

                    ' As in the pivot handler, a name is required to add the item, and a blank
                    ' code only triggers an alert when the item is clicked.
                    If Not String.IsNullOrWhiteSpace(nombreMedico) Then
                        Dim codigoFinal As String = If(codigoMedico, "")
                        Dim nombreFinal As String = nombreMedico
                        Dim perfilItem = New DevExpress.Utils.Menu.DXMenuItem($"Ver perfil prescriptivo: {nombreFinal}",
                                               Sub()
                                                   Try
                                                       If String.IsNullOrWhiteSpace(codigoFinal) Then
                                                           despliegaAlertaP360yMessageBox(Me, Resources.mensaje_alertaEjecucionProceso, "No se pudo obtener el código del médico seleccionado.", String.Empty, "Alerta")
                                                           Return
                                                       End If

                                                       Dim frm As New frmPerfilPrescriptivoMedico
                                                       frm.Show(codigoFinal, nombreFinal)
                                                   Catch ex As Exception
                                                       despliegaAlertaP360yMessageBox(Me, Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
                                                   End Try
                                               End Sub)
                        perfilItem.BeginGroup = True
                        e.Menu.Items.Add(perfilItem)
                    End If
                End If
            End If

        Catch ex As Exception
            ' Exceptions raised while building this menu are reported to the user with the same
            ' error message used by the pivot handlers.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub
End Class
