' Drives the forecast accuracy adjustment form. On load it fills the metrics view, builds one
' accordion button per business line and binds the spreadsheet. Clicking a line button stores the
' line code and the mode "linea" in form-level fields, reloads that line's data and rebinds the
' spreadsheet; the tab-change handler reads the same two fields to pick which table-adapter query
' refills each tab. Edits to "Fcst. Ajustado" rows are saved one cell at a time and then
' highlighted. ProtectWorksheet leaves editable only the adjusted-forecast cells of months after
' the current one.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraCharts
Imports SpreadsheetTableStyleElementType = DevExpress.Spreadsheet.TableStyleElementType
Imports DevExpress.XtraSpreadsheet
Partial Public Class frmAjustesForecastAccuracy
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' The order matters: the initial data load must run before the row check, because the buttons
    ''' are built from the rows it leaves in the metrics table.
    ''' </summary>
    Private Sub frmAjustesForecastAccuracy_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            centrarPosicionFormulario()
            cargainicialDatosformulario()
            ' CrearBotonesLineasNegocio calls First() on the per-line totals, which throws on an
            ' empty table, so buttons are only built when rows exist.
            If DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICS.Rows.Count > 0 Then
                CrearBotonesLineasNegocio(DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICS)
            End If
            ProcessDataAndBindSpreadsheetControl()
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Builds one accordion item per distinct (cod_linea, linea, color) combination, in the row
    ''' order of the table, followed by a separator after each item.
    ''' </summary>
    Private Sub CrearBotonesLineasNegocio(dataTable As DataTable)
        ' The key includes the color, so one line code whose rows carry two different linea_color
        ' values produces two buttons.
        Dim uniqueButtons As New HashSet(Of Tuple(Of String, String, Integer))
        Dim CtosPorlinea As New Dictionary(Of String, Integer)
        Dim lineaTop1 As String

        ' Primero, calculamos el total de ctos por cada línea
        For Each row As DataRow In dataTable.Rows
            Dim codLinea As String = row("cod_linea").ToString()
            ' A null suggested-units value counts as zero, so a line whose rows are all null still
            ' gets a total of 0 and keeps its button.
            Dim ctos As Integer = If(IsDBNull(row("forecast_unidades_sugerido")), 0, Convert.ToInt32(row("forecast_unidades_sugerido")))

            If Not CtosPorlinea.ContainsKey(codLinea) Then
                CtosPorlinea(codLinea) = 0
            End If
            ' Example: rows A:10, B:5, A:7 give A=17 and B=5, so A becomes lineaTop1.
            CtosPorlinea(codLinea) += ctos
        Next

        ' Encontramos la línea con más ctos
        lineaTop1 = CtosPorlinea.OrderByDescending(Function(kvp) kvp.Value).First().Key

        ' Second pass over the same rows; duplicates are skipped through the HashSet, so each
        ' combination is added only once.
        For Each row As DataRow In dataTable.Rows
            Dim codLinea As String = row("cod_linea").ToString()
            Dim linea As String = row("linea").ToString()
            Dim colorLinea As Integer
            Try
                ' linea_color is read as a signed ARGB integer; any text that does not parse,
                ' including a null turned into empty text, falls back to light green.
                colorLinea = Integer.Parse(row("linea_color").ToString())
            Catch ex As Exception
                colorLinea = Color.LightGreen.ToArgb()
            End Try

            Dim uniqueButton As New Tuple(Of String, String, Integer)(codLinea, linea, colorLinea)
            If Not uniqueButtons.Contains(uniqueButton) Then
                uniqueButtons.Add(uniqueButton)

                Dim lineaElement As New DevExpress.XtraBars.Navigation.AccordionControlElement()
                lineaElement.Text = linea
                lineaElement.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
                ' The Tag carries the line code that LineasNegocio_click passes to the per-line
                ' data load.
                lineaElement.Tag = codLinea
                lineaElement.Height = 50

                ' Formato de botón
                If codLinea = lineaTop1 Then
                    ' The line with the highest total is drawn red, bold and underlined,
                    ' overriding its own color; on a tie the line met first in the table wins.
                    lineaElement.Appearance.Normal.ForeColor = Color.Red
                    lineaElement.Appearance.Normal.Font = New Font(lineaElement.Appearance.Default.Font.FontFamily, 9, FontStyle.Bold Or FontStyle.Underline)
                Else
                    lineaElement.Appearance.Normal.ForeColor = Color.FromArgb(colorLinea)
                    lineaElement.Appearance.Normal.Font = New Font(lineaElement.Appearance.Default.Font.FontFamily, 9, FontStyle.Bold)
                End If

                AccordionControlElementLineasNegocio.Elements.Add(lineaElement)
                ' The handler is attached per element, so a repeated call of this method on the
                ' same accordion would add duplicate items, each with its own handler.
                AddHandler lineaElement.Click, AddressOf LineasNegocio_click


                ' Agregar separador
                Dim separator As New DevExpress.XtraBars.Navigation.AccordionControlSeparator()
                separator.Height = 15
                AccordionControlElementLineasNegocio.Elements.Add(separator)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Highlights the clicked line and switches the form into per-line mode, which later tab
    ''' changes also follow when they refill their data.
    ''' </summary>
    Private Sub LineasNegocio_click(sender As Object, e As EventArgs)
        Try
            ' Restablecer el color del botón de línea de negocio previamente seleccionado
            For Each element As DevExpress.XtraBars.Navigation.AccordionControlElement In AccordionControlElementLineasNegocio.Elements
                If TypeOf element Is DevExpress.XtraBars.Navigation.AccordionControlElement Then
                    element.Appearance.Normal.BackColor = Color.Empty
                    element.Appearance.Normal.BorderColor = Color.Empty
                End If
            Next

            ' Cambiar el color del botón de línea de negocio seleccionado
            Dim clickedElement As DevExpress.XtraBars.Navigation.AccordionControlElement = sender
            clickedElement.Appearance.Normal.BackColor = Color.LightBlue
            clickedElement.Appearance.Normal.BorderColor = Color.CadetBlue
            Dim v_lineaNegocio As String = clickedElement.Text
            ' Tag holds cod_linea, a text code of up to five characters that is passed on as it is.
            v_modalidadActualConsultaCodigo = clickedElement.Tag.ToString()
            v_modalidadActualConsultaTipo = "linea"
            Dim mensaje = "Se presenta la información para la línea " & v_lineaNegocio

            ' Cargar datos para la línea de negocio seleccionada
            cargaDatosformularioByCodLinea(v_modalidadActualConsultaCodigo)

            ' Procesar datos y actualizar SpreadsheetControl
            ProcessDataAndBindSpreadsheetControl()

            ' Muestra mensaje de confirmación con timer para auto close
            despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, mensaje, "", My.Resources.info_icon32)
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Same clearing loop as in LineasNegocio_click; used after a full refresh so that no line
    ''' appears selected.
    ''' </summary>
    Private Sub ResetBotonesLineasNegocio()
        For Each element As DevExpress.XtraBars.Navigation.AccordionControlElement In AccordionControlElementLineasNegocio.Elements
            If TypeOf element Is DevExpress.XtraBars.Navigation.AccordionControlElement Then
                element.Appearance.Normal.BackColor = Color.Empty
                element.Appearance.Normal.BorderColor = Color.Empty
            End If
        Next
    End Sub
    ''' <summary>
    ''' Saves a single edited cell. The spreadsheet layout this assumes: column 2 holds the row
    ''' label, the item code sits in column 0 three rows above the "Fcst. Ajustado" row, and row 0
    ''' holds the period date of each column.
    ''' </summary>
    Private Sub SpreadsheetControlForecastAccuracyAjustes_CellValueChanged(sender As Object, e As SpreadsheetCellEventArgs) Handles SpreadsheetControlForecastAccuracyAjustes.CellValueChanged
        Try

            Try
                Dim worksheet As Worksheet = e.Worksheet
                Dim value As String = worksheet.Cells(e.RowIndex, 2).Value.ToString()
                ' Edits on any other row are ignored and neither saved nor formatted.
                If value = "Fcst. Ajustado" Then
                    Dim value_cod_item_pedido As String = worksheet.Cells(e.RowIndex - 3, 0).Value.ToString()
                    Dim value_fecha_pedido As DateTime = DateTime.Parse(worksheet.Cells(0, e.ColumnIndex).Value.ToString())
                    ' A value that is not an integer makes Integer.Parse throw, and the general
                    ' handler below reports it without saving anything.
                    Dim v_new_value_ctos As Integer = Integer.Parse(worksheet.Cells(e.RowIndex, e.ColumnIndex).Value.ToString())

                    ' The save runs before the formatting, so a failed save leaves the cell
                    ' without the green mark that signals a stored edit.
                    DB_GuardarForecastAjustado(forecastId, value_cod_item_pedido, value_fecha_pedido, v_new_value_ctos)
                    AplicarFormatoCeldaEditada(worksheet, e.RowIndex, e.ColumnIndex)

                End If

            Catch ex As SqlException When ex.Number = -2
                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, "La operación ha excedido el tiempo de espera de 3 segundos.", , "Error")
            Catch ex As SqlException When ex.Number = 53 Or ex.Number = 4060
                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, "No se pudo conectar al servidor. Por favor, verifique su conexión a la red o VPN.", , "Error")
            Catch ex As SqlException
                cerrarP360WaitForm()
                gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex.Number, ex.Message, ex.Procedure)
            Catch ex As BusinessP360Exception
                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, , "error")
            Catch ex As Exception
                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), , "Error")
            End Try

        Finally
            ' The wait form is closed again on every path, success included.
            cerrarP360WaitForm()
        End Try

    End Sub
    Private Sub AplicarFormatoCeldaEditada(worksheet As Worksheet, rowIndex As Integer, columnIndex As Integer)
        Try
            ' FromLTRB takes left, top, right and bottom, so passing the same column and row
            ' selects just the edited cell.
            Dim rangoCeldaEditada As CellRange = worksheet.Range.FromLTRB(columnIndex, rowIndex, columnIndex, rowIndex)

            ' Cambiar el color de la frontera de la celda editada a verde más intenso
            rangoCeldaEditada.Borders.TopBorder.LineStyle = BorderLineStyle.Thick
            rangoCeldaEditada.Borders.TopBorder.Color = Color.Green
            rangoCeldaEditada.Borders.BottomBorder.LineStyle = BorderLineStyle.Thick
            rangoCeldaEditada.Borders.BottomBorder.Color = Color.Green
            rangoCeldaEditada.Borders.LeftBorder.LineStyle = BorderLineStyle.Thick
            rangoCeldaEditada.Borders.LeftBorder.Color = Color.Green
            rangoCeldaEditada.Borders.RightBorder.LineStyle = BorderLineStyle.Thick
            rangoCeldaEditada.Borders.RightBorder.Color = Color.Green

            rangoCeldaEditada.Fill.BackgroundColor = Color.LightGreen
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Nothing, "Error al aplicar formato a la celda.", LeeExcepcion(ex), , "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Column j+3 of the worksheet is assumed to hold the date uniqueDates(j), matching the three
    ''' leading label columns that the cell-edit handler reads.
    ''' </summary>
    Private Sub ProtectWorksheet(worksheet As Worksheet, uniqueDates As List(Of Date))
        Dim fechaActual As Date = Date.Today

        ' Definir permisos de protección del hoja de cálculo
        Dim protectionPermissions As WorksheetProtectionPermissions = (WorksheetProtectionPermissions.Objects Or
                                                                       WorksheetProtectionPermissions.Scenarios Or
                                                                       WorksheetProtectionPermissions.FormatColumns Or
                                                                       WorksheetProtectionPermissions.Sort)

        ' Proteger la hoja de cálculo
        If Not worksheet.IsProtected Then
            ' The sheet is only protected once, so later calls keep the existing protection and
            ' only update the per-cell locks.
            worksheet.Protect("password", protectionPermissions)
        End If

        ' Configurar protección de celdas por fila y columna'
        For i As Integer = 0 To worksheet.Rows.LastUsedIndex
            For j As Integer = 0 To uniqueDates.Count - 1
                ' Whole-month distance from today, ignoring the day. Example: a January column
                ' with today in December of the previous year gives 1*12 + 1 - 12 = 1, so it is
                ' editable; a column in the current month gives 0 and stays locked.
                Dim monthsDifference As Integer = (uniqueDates(j).Year - fechaActual.Year) * 12 + uniqueDates(j).Month - fechaActual.Month
                ' The label is read once per column, but it depends only on the row.
                Dim linhasCeldasEditableFormat As Boolean = worksheet.Cells(i, 2).Value.ToString() = "Fcst. Ajustado"
                If linhasCeldasEditableFormat Then
                    worksheet.Cells(i, j + 3).Borders.SetAllBorders(borderColorCeldasForecast, BorderLineStyle.Thin)

                    ' Adjusted rows always get the thin forecast border; only future months are
                    ' unlocked and tinted with the editable color.
                    If monthsDifference >= 1 Then
                        worksheet.Cells(i, j + 3).Protection.Locked = False
                        worksheet.Cells(i, j + 3).Fill.BackgroundColor = editableColorCeldasForecastAjustable
                    Else
                        worksheet.Cells(i, j + 3).Protection.Locked = True
                    End If
                Else
                    ' Rows other than "Fcst. Ajustado" end up locked in every month.
                    If monthsDifference < 1 Then
                        worksheet.Cells(i, j + 3).Protection.Locked = True
                    Else
                        worksheet.Cells(i, j + 3).Protection.Locked = True
                    End If
                End If
            Next
        Next

    End Sub
    ''' <summary>
    ''' Full reload: data, spreadsheet, line highlight and dashboard, in that order. The wait form
    ''' opened by the dashboard refresh is closed by the Finally block here.
    ''' </summary>
    Private Sub BarButtonItemRefreshData_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemRefreshData.ItemClick
        Try
            cargainicialDatosformulario()
            ' Procesar datos y actualizar SpreadsheetControl
            ProcessDataAndBindSpreadsheetControl()
            ResetBotonesLineasNegocio()
            ' RefrescaDatosDashboardForecastAccuracy opens the wait form but does not close it
            ' itself, so it relies on this handler's cleanup.
            RefrescaDatosDashboardForecastAccuracy(v_URIDashboardaEjecutar)

        Catch ex As SqlException
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex.Number, ex.Message, ex.Procedure)
        Catch ex As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, , "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), , "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
    ''' <summary>
    ''' Logs before and after loading the dashboard definition from the given URI, then logs the
    ''' elapsed time in seconds.
    ''' </summary>
    Private Sub RefrescaDatosDashboardForecastAccuracy(v_URIDashboardaEjecutar As String)

        Dim v_FechaProcesamiento As DateTime = Now

        'Registrar log coneccion
        registraLogConeccionyAccion(vg_usuario, "frmDashboardsP360: Preparación de ejecución dashboard: " & v_URIDashboardaEjecutar)

        ' Llamada para abrir la WaitForm desde frmMain
        abrirP360WaitForm(My.Resources.mensaje_estructurandoDashboardP360)

        Dim oDashboardP360 As New DevExpress.DashboardCommon.Dashboard

        ' Paso 3: Apuntar los controles internos actuales del formulario
        oRedimensionarP360.FindAllControls(Me)

        oDashboardP360.LoadFromXml(v_URIDashboardaEjecutar)

        'Registrar log coneccion
        registraLogConeccionyAccion(vg_usuario, "frmDashboardsP360: Después de LoadDashboard: " & v_URIDashboardaEjecutar)

        ' The color setup returns a dashboard object, which replaces the local reference.
        oDashboardP360 = estableceConfiguracionColoresDashboard(oDashboardP360, v_URIDashboardaEjecutar)

        Dim v_fechaTerminoProcesamiento As DateTime = Now

        'Registrar log coneccion
        registraLogConeccionyAccion(vg_usuario, "frmDashboardsP360: Finalización de ejecución dashboard: " & v_URIDashboardaEjecutar & ". Duración:" & (v_fechaTerminoProcesamiento - v_FechaProcesamiento).TotalSeconds.ToString)
    End Sub

    ''' <summary>
    ''' Each tab refills its own data set according to the current query mode. A mode that matches
    ''' none of the three texts leaves that data set unchanged.
    ''' </summary>
    Private Sub XtraTabControlForecastAccuraccy_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControlForecastAccuraccy.SelectedPageChanged

        ' The save button is hidden and disabled first, so only the DB-format tab turns it back
        ' on.
        BarButtonItemSaveData.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        BarButtonItemSaveData.Enabled = False

        If e.Page Is XtraTabPageSubTabAjustesForecastAccuracyFormatoExcel Then

            If v_modalidadActualConsultaTipo = "Todos" Then
                Me.V_FORECAST_ACCURACY_METRICSTableAdapter.Fill(Me.DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICS)
            ElseIf v_modalidadActualConsultaTipo = "linea" Then
                Me.V_FORECAST_ACCURACY_METRICSTableAdapter.FillBy_Codlinea(Me.DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICS, v_modalidadActualConsultaCodigo)
            ElseIf v_modalidadActualConsultaTipo = "Item" Then
                Me.V_FORECAST_ACCURACY_METRICSTableAdapter.FillBy_ItemIDs(Me.DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICS, v_modalidadActualConsultaCodigo)
            End If

            ' The Excel-format tab rebuilds the spreadsheet from the refilled view data.
            ProcessDataAndBindSpreadsheetControl()

        ElseIf e.Page Is XtraTabPageSubTabAjustesForecastAccuracyFormatoDB Then

            If v_modalidadActualConsultaTipo = "Todos" Then
                ' The DB-format tab reads the T_ table instead of the V_ view that the other two
                ' tabs use.
                Me.T_FORECAST_ACCURACY_METRICSTableAdapter.Fill(Me.DS_T_FORECAST_ACCURACY_METRICS.T_FORECAST_ACCURACY_METRICS)
            ElseIf v_modalidadActualConsultaTipo = "linea" Then
                Me.T_FORECAST_ACCURACY_METRICSTableAdapter.FillBy_Codlinea(Me.DS_T_FORECAST_ACCURACY_METRICS.T_FORECAST_ACCURACY_METRICS, v_modalidadActualConsultaCodigo)
            ElseIf v_modalidadActualConsultaTipo = "Item" Then
                Me.T_FORECAST_ACCURACY_METRICSTableAdapter.FillBy_ItemIDs(Me.DS_T_FORECAST_ACCURACY_METRICS.T_FORECAST_ACCURACY_METRICS, v_modalidadActualConsultaCodigo)
            End If

            ' gestiona botones
            BarButtonItemSaveData.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            BarButtonItemSaveData.Enabled = True

        ElseIf e.Page Is XtraTabPageSubTabAnaliticaForecastAccuracy Then

            If v_modalidadActualConsultaTipo = "Todos" Then
                Me.V_FORECAST_ACCURACY_METRICSTableAdapter.Fill(Me.DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICS)
            ElseIf v_modalidadActualConsultaTipo = "linea" Then
                Me.V_FORECAST_ACCURACY_METRICSTableAdapter.FillBy_Codlinea(Me.DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICS, v_modalidadActualConsultaCodigo)
            ElseIf v_modalidadActualConsultaTipo = "Item" Then
                Me.V_FORECAST_ACCURACY_METRICSTableAdapter.FillBy_ItemIDs(Me.DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICS, v_modalidadActualConsultaCodigo)
            End If

            ' The analytics tab reuses the view data set as the chart source.
            ActualizarGrafica()

        End If

    End Sub

    Private Sub ActualizarGrafica()
        Try
            ' With no rows, the chart keeps whatever source it had before.
            If Me.DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICS.Rows.Count > 0 Then
                ChartControlForecastAccuracy.DataSource = Me.DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICS
                ChartControlForecastAccuracy.RefreshData()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItemDashboardForecastAccuracy_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemDashboardForecastAccuracy.ItemClick
        'abre nuevo formulario con dashboard 
        Try
            Dim oFrm As New frmDashboardsP360
            ' The dashboard opens in a separate form using the same URI that the refresh handler
            ' reloads.
            oFrm.Show(v_URIDashboardaEjecutar)
        Catch ex As Exception
            ' Any failure while opening the form is shown with the database-connection message.
            despliegaAlertaP360(Me.Container, My.Resources.mensaje_errorEjecucionProceso, My.Resources.mensaje_errorConeccionBaseDatos, "", My.Resources.error_icon32)
        End Try
    End Sub

End Class
