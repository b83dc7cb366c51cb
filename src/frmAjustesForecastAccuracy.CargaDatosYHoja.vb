Imports DevExpress.Spreadsheet
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSpreadsheet.Commands
Imports Newtonsoft.Json
Imports Seguridad

Partial Public Class frmAjustesForecastAccuracy
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    Private Sub cargainicialDatosformulario()
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)


            v_modalidadActualConsultaTipo = "Todos"
            v_modalidadActualConsultaCodigo = String.Empty

            ' The parameter's value is read on every load before any data is filled.
            vg_meses_seguridad_forecast = getParametrosSistemaDB({"MESES_SEGURIDAD_FORECAST"})("MESES_SEGURIDAD_FORECAST")

            ' Se carga los Items de Forecast 
            V_ITEMS_FORECAST_ACCURACYTableAdapter.Fill(DS_V_ITEMS_FORECAST_ACCURACY.V_ITEMS_FORECAST_ACCURACY)

            ' Se carga la información completa de Forecast
            V_FORECAST_ACCURACY_METRICSTableAdapter.Fill(DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICS)

            ' Se carga la tabla homologada de Forecast
            T_FORECAST_ACCURACY_METRICSTableAdapter.Fill(DS_T_FORECAST_ACCURACY_METRICS.T_FORECAST_ACCURACY_METRICS)

            Dim numeroRegistros As Integer = DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICS.Rows.Count


            Console.WriteLine("Número de registros: " & numeroRegistros)


        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally
            ' The wait form is closed even when loading fails.
            cerrarP360WaitForm()

        End Try
    End Sub

    ''' <summary>
    ''' codItemIDs is passed unchanged to both FillBy_ItemIDs queries. Its format is whatever those
    ''' queries expect.
    ''' </summary>
    Private Sub cargainicialDatosformularioByItemIDs(codItemIDs As String)
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            ' Se carga los Items de Forecast 
            V_ITEMS_FORECAST_ACCURACYTableAdapter.Fill(DS_V_ITEMS_FORECAST_ACCURACY.V_ITEMS_FORECAST_ACCURACY)

            ' Se carga la información completa de Forecast
            V_FORECAST_ACCURACY_METRICSTableAdapter.FillBy_ItemIDs(DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICS, codItemIDs)

            ' Se carga la tabla homologada de Forecast
            T_FORECAST_ACCURACY_METRICSTableAdapter.FillBy_ItemIDs(DS_T_FORECAST_ACCURACY_METRICS.T_FORECAST_ACCURACY_METRICS, codItemIDs)

            Dim numeroRegistros As Integer = DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICS.Rows.Count


            Console.WriteLine("Número de registros: " & numeroRegistros)


            ' Only this loader refreshes the chart after filling the tables.
            ActualizarGrafica()

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally
            cerrarP360WaitForm()

        End Try
    End Sub

    ''' <summary>
    ''' Only the two forecast tables are refilled here. The item list keeps its previous contents.
    ''' </summary>
    Private Sub cargaDatosformularioByCodLinea(codLinea As String)
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            ' Se carga la información completa de Forecast
            V_FORECAST_ACCURACY_METRICSTableAdapter.FillBy_Codlinea(DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICS, CStr(codLinea))

            ' Se carga la tabla homologada de Forecast
            T_FORECAST_ACCURACY_METRICSTableAdapter.FillBy_Codlinea(DS_T_FORECAST_ACCURACY_METRICS.T_FORECAST_ACCURACY_METRICS, CStr(codLinea))

            Dim numeroRegistros As Integer = DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICS.Rows.Count


            Console.WriteLine("Número de registros: " & numeroRegistros)


        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally
            cerrarP360WaitForm()

        End Try
    End Sub

    Private Sub centrarPosicionFormulario()
        ' Calcula el 95% del ancho y el 80% del alto de la pantalla
        Dim screenWidth As Integer = Screen.PrimaryScreen.Bounds.Width
        Dim screenHeight As Integer = Screen.PrimaryScreen.Bounds.Height

        ' Example: on a 1920x1080 primary screen the form is 1824x864, placed at left 48 and top
        ' 108.
        Dim formWidth As Integer = CInt(screenWidth * 0.95)
        Dim formHeight As Integer = CInt(screenHeight * 0.8)

        ' Establece el tamaño del formulario según la resolución de la pantalla
        Me.Size = New Size(formWidth, formHeight)

        ' Establece la posición inicial del formulario al centro de la pantalla
        Dim left As Integer = (screenWidth - formWidth) \ 2
        Dim top As Integer = (screenHeight - formHeight) \ 2

        ' Manual start position is required, or the Location set below is ignored when the form is
        ' shown.
        Me.StartPosition = FormStartPosition.Manual
        Me.Location = New Point(left, top)
    End Sub

    Private Sub ProcessDataAndBindSpreadsheetControl()
        ' Only the view table feeds the sheet, and the homologated table is not read here.
        Dim dataTable As DataTable = DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICS

        If dataTable.Rows.Count > 0 Then
            ' Only the first row's forecast_id is read. With no rows, forecastId keeps whatever
            ' value it held before.
            forecastId = dataTable.Rows(0).Field(Of Integer)("forecast_id")
        End If

        ' Paso 1: Obtener fechas únicas y ordenar
        Dim uniqueDates As List(Of DateTime) = GetUniqueDates(dataTable)

        ' Paso 2: Agrupar datos por item
        Dim groupedData As Dictionary(Of String, Dictionary(Of DateTime, Dictionary(Of String, Integer?))) = GroupData(dataTable)

        ' Paso 3: Modificar el documento del SpreadsheetControl
        If SpreadsheetControlForecastAccuracyAjustes.InvokeRequired Then
            ' The spreadsheet document must be changed on the thread that owns the control, so
            ' calls from a worker thread are marshalled here. Binding and sheet configuration run
            ' together so protection is applied after the data is written.
            SpreadsheetControlForecastAccuracyAjustes.Invoke(New MethodInvoker(Sub()
                                                                                    BindSpreadsheetControl(uniqueDates, groupedData)
                                                                                    ConfiguracionGeneralHoja(SpreadsheetControlForecastAccuracyAjustes)
                                                                                End Sub))
        Else
            BindSpreadsheetControl(uniqueDates, groupedData)
            ConfiguracionGeneralHoja(SpreadsheetControlForecastAccuracyAjustes)
        End If
    End Sub


    ''' <summary>
    ''' Returns distinct fecha_ord values in ascending order. A date's position in this list is its
    ''' column offset, so date i lands in column i + 3.
    ''' </summary>
    Private Function GetUniqueDates(dataTable As DataTable) As List(Of DateTime)
        Dim uniqueDates As New List(Of DateTime)()
        For Each row As DataRow In dataTable.Rows
            Dim fechaOrd As DateTime = row.Field(Of DateTime)("fecha_ord")
            If Not uniqueDates.Contains(fechaOrd) Then
                uniqueDates.Add(fechaOrd)
            End If
        Next
        uniqueDates.Sort() ' Ordenar las fechas en orden creciente
        Return uniqueDates
    End Function

    ''' <summary>
    ''' Builds item -&gt; date -&gt; metric -&gt; units. Only the first row for each item and date
    ''' is kept, and later duplicates are ignored. DBNull becomes an empty Integer?, so the cell
    ''' shows blank instead of 0.
    ''' </summary>
    Private Function GroupData(dataTable As DataTable) As Dictionary(Of String, Dictionary(Of DateTime, Dictionary(Of String, Integer?)))
        Dim groupedData As New Dictionary(Of String, Dictionary(Of DateTime, Dictionary(Of String, Integer?)))()
        For Each row As DataRow In dataTable.Rows
            Dim itemCode As String = row.Field(Of String)("item_id")
            Dim fechaOrd As DateTime = row.Field(Of DateTime)("fecha_ord")

            If Not groupedData.ContainsKey(itemCode) Then
                groupedData(itemCode) = New Dictionary(Of DateTime, Dictionary(Of String, Integer?))()
            End If

            If Not groupedData(itemCode).ContainsKey(fechaOrd) Then
                groupedData(itemCode)(fechaOrd) = New Dictionary(Of String, Integer?) From {
                    {"forecast_unidades_sellin", If(IsDBNull(row("forecast_unidades_sellin")), New Integer?(), row.Field(Of Integer)("forecast_unidades_sellin"))},
                    {"forecast_unidades_auditoria_ventas", If(IsDBNull(row("forecast_unidades_auditoria_ventas")), New Integer?(), row.Field(Of Integer)("forecast_unidades_auditoria_ventas"))},
                    {"forecast_unidades_sugerido", If(IsDBNull(row("forecast_unidades_sugerido")), New Integer?(), row.Field(Of Integer)("forecast_unidades_sugerido"))},
                    {"forecast_unidades_ajustado", If(IsDBNull(row("forecast_unidades_ajustado")), New Integer?(), row.Field(Of Integer)("forecast_unidades_ajustado"))}
                }
            End If
        Next
        Return groupedData
    End Function

    Private Sub SetColumnHeaders(worksheet As Worksheet, uniqueDates As List(Of DateTime))
        worksheet.Cells(0, 0).Value = "Ítem"
        worksheet.Cells(0, 1).Value = "Nombre del Ítem"
        worksheet.Cells(0, 2).Value = "Métrica"

        ' Establecer color de fondo, color de texto y negrita para cabeceras de columnas A a C
        For i As Integer = 0 To 2
            worksheet.Cells(0, i).Fill.BackgroundColor = BackColorHeadersPrimeras3Columnas
            worksheet.Cells(0, i).Font.Color = FontColorHeadersPrimeras3Columnas
            worksheet.Cells(0, i).Font.Bold = True ' Negrita
        Next

        ' Today's date is read once, so every header is classified against the same day.
        Dim currentDate As DateTime = DateTime.Today

        For colIndex As Integer = 0 To uniqueDates.Count - 1
            Dim dateCell As Cell = worksheet.Cells(0, colIndex + 3)
            ' The month name follows the current culture's formatting.
            dateCell.Value = uniqueDates(colIndex).ToString("MMMM-yy")

            ' A date anywhere in the current month counts as current, even if it falls later than
            ' today. That is why this check must come before the past-date test.
            If uniqueDates(colIndex).Year = currentDate.Year AndAlso uniqueDates(colIndex).Month = currentDate.Month Then
                SetCellBackgroundColor(dateCell, BackColorCurrentMonth)
            ElseIf uniqueDates(colIndex) < currentDate Then
                ' Past months only get a background color. Their font is left unchanged, unlike
                ' the upcoming months.
                SetCellBackgroundColor(dateCell, BackColorPastMonths)
            Else
                ' Whole calendar months from today's month. Example: today in March 2024 and a
                ' June 2024 date gives 0*12 + 6 - 3 = 3, so it falls in the next three months.
                ' July gives 4, and January 2025 gives 12 + 1 - 3 = 10, which counts as a future
                ' month.
                Dim monthsDifference As Integer = (uniqueDates(colIndex).Year - currentDate.Year) * 12 + uniqueDates(colIndex).Month - currentDate.Month
                If monthsDifference <= 3 Then
                    SetCellBackgroundColor(dateCell, BackColorNextThreeMonths)
                    SetCellFontProperties(dateCell, FontColorCabeceras, True)
                ElseIf monthsDifference = 4 Then
                    SetCellBackgroundColor(dateCell, BackColorFourthMonth)
                    SetCellFontProperties(dateCell, FontColorCabeceras, True)
                Else
                    SetCellBackgroundColor(dateCell, BackColorFutureMonths)
                    SetCellFontProperties(dateCell, FontColorCabeceras, True)
                End If
            End If
        Next

        ' Fija la fila de encabezados y las tres primeras columnas
        worksheet.FreezePanes(0, 2)
    End Sub

    ''' <summary>
    ''' The metric rows sit at offsets 0 to 3 from the item's first row. This order must match the
    ''' rows InsertValues writes to and the step of 4 used when advancing to the next item.
    ''' </summary>
    Private Sub SetRowHeaders(worksheet As Worksheet, currentRowIndex As Integer)
        worksheet.Cells(currentRowIndex, 2).Value = "Sell In"
        worksheet.Cells(currentRowIndex + 1, 2).Value = "Sell Out"
        worksheet.Cells(currentRowIndex + 2, 2).Value = "Proy. Sugerida"
        worksheet.Cells(currentRowIndex + 3, 2).Value = "Fcst. Ajustado"
    End Sub

    Private Sub MergeAndCenterItemID(worksheet As Worksheet, currentRowIndex As Integer)
        ' Fusionar celdas para el ItemID y el nombre, y centrar el texto verticalmente
        Dim itemIdRange As CellRange = worksheet.Range.FromLTRB(0, currentRowIndex, 0, currentRowIndex + 3)
        worksheet.MergeCells(itemIdRange)
        worksheet.Cells(currentRowIndex, 0).Alignment.Horizontal = DevExpress.Spreadsheet.SpreadsheetHorizontalAlignment.Left
        worksheet.Cells(currentRowIndex, 0).Alignment.Vertical = DevExpress.Spreadsheet.SpreadsheetVerticalAlignment.Center

        Dim itemNameRange As CellRange = worksheet.Range.FromLTRB(1, currentRowIndex, 1, currentRowIndex + 3)
        worksheet.MergeCells(itemNameRange)
        worksheet.Cells(currentRowIndex, 1).Alignment.Horizontal = DevExpress.Spreadsheet.SpreadsheetHorizontalAlignment.Left
        worksheet.Cells(currentRowIndex, 1).Alignment.Vertical = DevExpress.Spreadsheet.SpreadsheetVerticalAlignment.Center
    End Sub

    ''' <summary>
    ''' colIndex arrives as the position in uniqueDates. The values dictionary must hold all four
    ''' keys that GroupData creates, or the lookups throw KeyNotFoundException.
    ''' </summary>
    Private Sub InsertValues(worksheet As Worksheet, currentRowIndex As Integer, colIndex As Integer, values As Dictionary(Of String, Integer?))
        colIndex += 3 ' Ajuste para comenzar en la columna correcta después de las cabeceras fijas

        ' Define el formato de número con separador de miles
        Dim numberFormat As String = "#,##0"

        ' Insertar los valores en las filas correspondientes
        worksheet.Cells(currentRowIndex, colIndex).SetValue(If(values("forecast_unidades_sellin").HasValue, values("forecast_unidades_sellin"), CObj("")))
        worksheet.Cells(currentRowIndex, colIndex).NumberFormat = numberFormat

        worksheet.Cells(currentRowIndex + 1, colIndex).SetValue(If(values("forecast_unidades_auditoria_ventas").HasValue, values("forecast_unidades_auditoria_ventas"), CObj("")))
        worksheet.Cells(currentRowIndex + 1, colIndex).NumberFormat = numberFormat

        worksheet.Cells(currentRowIndex + 2, colIndex).SetValue(If(values("forecast_unidades_sugerido").HasValue, values("forecast_unidades_sugerido"), CObj("")))
        worksheet.Cells(currentRowIndex + 2, colIndex).NumberFormat = numberFormat
        ' Only the suggested-projection row is bold.
        worksheet.Cells(currentRowIndex + 2, colIndex).Font.Bold = True ' Establecer texto en negrita

        worksheet.Cells(currentRowIndex + 3, colIndex).SetValue(If(values("forecast_unidades_ajustado").HasValue, values("forecast_unidades_ajustado"), CObj("")))
        worksheet.Cells(currentRowIndex + 3, colIndex).NumberFormat = numberFormat

        ' Dejar celdas vacías si no hay valor
        If Not values("forecast_unidades_sellin").HasValue Then worksheet.Cells(currentRowIndex, colIndex).Value = ""
        If Not values("forecast_unidades_auditoria_ventas").HasValue Then worksheet.Cells(currentRowIndex + 1, colIndex).Value = ""
        If Not values("forecast_unidades_sugerido").HasValue Then worksheet.Cells(currentRowIndex + 2, colIndex).Value = ""
        If Not values("forecast_unidades_ajustado").HasValue Then worksheet.Cells(currentRowIndex + 3, colIndex).Value = ""
    End Sub

    Private Sub AdjustColumnWidths(worksheet As Worksheet, uniqueDateCount As Integer)
        worksheet.Columns(0).AutoFit()
        worksheet.Columns(1).Width = 700 ' Establecer ancho de la columna de nombres
        ' The column count passed here comes from the number of distinct dates.
        worksheet.Columns.AutoFit(2, uniqueDateCount + 2)
    End Sub

    Private Sub SetCellBackgroundColor(cell As Cell, color As Color)
        cell.Fill.BackgroundColor = color
    End Sub

    Private Sub SetCellFontProperties(cell As Cell, color As Color, bold As Boolean)
        cell.Font.Color = color
        cell.Font.Bold = bold
    End Sub

    Private Sub BindSpreadsheetControl(uniqueDates As List(Of DateTime), groupedData As Dictionary(Of String, Dictionary(Of DateTime, Dictionary(Of String, Integer?))))
        Dim doc As IWorkbook = SpreadsheetControlForecastAccuracyAjustes.Document
        Dim worksheet As Worksheet = doc.Worksheets(0)

        ' Desproteger la hoja si está protegida
        If worksheet.IsProtected Then
            ' The password must match the one passed to Protect in ConfiguracionGeneralHoja, or
            ' the sheet stays protected and the clearing below is refused.
            worksheet.Unprotect("password") ' Usa la misma contraseña que se usó para proteger
        End If

        ' Limpiar el contenido existente
        worksheet.ClearContents(worksheet.GetUsedRange())

        ' Limpiar todos los formatos aplicados
        worksheet.ClearFormats(worksheet.GetUsedRange())

        ' Iniciar la actualización por lotes para mejorar el rendimiento
        doc.BeginUpdate()
        ' EndUpdate runs even if writing fails, so the control is not left in batch-update mode.
        Try
            ' Inicializar encabezados de columnas
            SetColumnHeaders(worksheet, uniqueDates)

            ' Inicializar celdas y poblar datos
            Dim currentRowIndex As Integer = 1 ' Comenzar en la fila 1; la fila 0 es para los encabezados

            ' Item k starts at row 1 + 4k. Example: the third item (k = 2) occupies rows 9 to 12.
            For Each itemCode As String In groupedData.Keys
                ' Obtener el nombre del ítem desde la tabla DS_V_FORECAST_ACCURACY_METRICS
                Dim itemName As String = DS_V_FORECAST_ACCURACY_METRICS.V_FORECAST_ACCURACY_METRICS _
                    .Where(Function(row) row.item_id = itemCode) _
                    .Select(Function(row) row.Field(Of String)("item")).FirstOrDefault()
                ' Fusionar y centrar ItemID y nombre
                MergeAndCenterItemID(worksheet, currentRowIndex)

                ' Establecer ItemID y nombre
                worksheet.Cells(currentRowIndex, 0).SetValue(itemCode)
                worksheet.Cells(currentRowIndex, 1).SetValue(itemName)

                ' Establecer encabezados de filas
                SetRowHeaders(worksheet, currentRowIndex)

                ' Insertar datos
                For Each fechaOrd As DateTime In groupedData(itemCode).Keys
                    ' Every date in groupedData came from the same table as uniqueDates, so
                    ' IndexOf never returns -1 here.
                    Dim colIndex As Integer = uniqueDates.IndexOf(fechaOrd)
                    Dim values As Dictionary(Of String, Integer?) = groupedData(itemCode)(fechaOrd)
                    InsertValues(worksheet, currentRowIndex, colIndex, values)
                Next

                currentRowIndex += 4 ' Avanzar para la siguiente tabla (se suman 4 filas para Sell In, Sell Out, Proy Sugerida y Fcst Ajustado)
            Next

            ' Ajustar el ancho de las columnas
            AdjustColumnWidths(worksheet, uniqueDates.Count)
            ProtectWorksheet(worksheet, uniqueDates)
            ' Desplazar la vista al principio
            worksheet.ScrollToRow(0)
            worksheet.ScrollToColumn(0)
        Finally
            ' Terminar la actualización por lotes
            doc.EndUpdate()
        End Try
    End Sub


    Private Sub ConfiguracionGeneralHoja(spreadsheetControl As DevExpress.XtraSpreadsheet.SpreadsheetControl)
        Dim doc As IWorkbook = spreadsheetControl.Document
        Dim worksheet As Worksheet = doc.Worksheets(0)
        worksheet.Name = "Ajuste Forecast Accuracy"

        ' Proteger la hoja
        If worksheet.IsProtected = False Then
            ' Skipped when the sheet is already protected, so these permissions apply only if
            ' nothing protected it earlier during binding.
            worksheet.Protect("password", CType(3, WorksheetProtectionPermissions))
        End If

        ' Deshabilitar la opción de insertar nuevas hojas
        spreadsheetControl.Options.Behavior.Worksheet.Insert = DevExpress.XtraSpreadsheet.DocumentCapability.Disabled

        ' Deshabilitar la opción de borrar hojas
        spreadsheetControl.Options.Behavior.Worksheet.Delete = DevExpress.XtraSpreadsheet.DocumentCapability.Disabled

        'Deshabilitar la opción de renombrar hojas
        spreadsheetControl.Options.Behavior.Worksheet.Rename = DevExpress.XtraSpreadsheet.DocumentCapability.Disabled

    End Sub

End Class
