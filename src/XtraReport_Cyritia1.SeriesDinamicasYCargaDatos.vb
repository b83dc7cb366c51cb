Imports System.Drawing.Printing
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.Utils.Serializing
Imports System.Web.UI
Imports DevExpress.XtraReports.Design
Imports DevExpress.XtraReports.Templates
Imports Pharma360.DS_SP_GetFactReporteSELLINPeriodosTableAdapters
Imports DevExpress.XtraCharts
Imports System.Drawing.Drawing2D
Imports Seguridad.RetrieveSecurity
Imports DevExpress.XtraReports.Parameters
Imports System.Web.UI.WebControls
Imports DevExpress.XtraReports.Parameters.DataFiltering
Imports System.Reflection

Partial Public Class XtraReport_Cyritia1
    Inherits XtraReport

    ''' <summary>
    ''' Builds the line chart for one product line: it ranks the line's top five cities for the
    ''' chosen period, then clones the template series "SerieTipo_Ciudad" once per city and filters
    ''' each clone to that city and line. All clones read the per-line dataset passed in, so the
    ''' ranking query only picks which cities get a series.
    ''' </summary>
    Private Sub funcionCreayFiltraSeriesGraficas_Dinamicamente_LineaTiempoCiudades(ByVal grafica As XRChart, ByVal p_linea As String, ByVal p_color As Color, ByVal oDatasource As DS_SP_GetFactReporteSELLINPeriodos)
        Dim dataFilter1 As DataFilter
        Dim dataFilter2 As DataFilter
        Dim nuevaserie As Series

        Dim valor As String
        Dim tablavaloresSerie As DataTable

        ' Five colour names, indexed by a city's row position in the top-five result. The
        ' first-ranked city gets DarkBlue and the fifth SteelBlue; TOP 5 in the query keeps the
        ' index between 0 and 4.
        Dim arraycolores_ValoresGrafica() As String = New String() {
           Drawing.Color.DarkBlue.Name,
           Drawing.Color.Red.Name,
           Drawing.Color.Green.Name,
           Drawing.Color.Orange.Name,
           Drawing.Color.SteelBlue.Name
        }

        Dim TituloGrafica As New DevExpress.XtraCharts.ChartTitle

        Try
            ' Without this permission only an alert is shown, and the chart is neither made
            ' visible nor given series.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                grafica.Visible = True
                ' The chart is bound to the dataset filled for this line in
                ' funcionCargadatosreporte, and each new series narrows it with its own data
                ' filters.
                grafica.DataSource = oDatasource

                ' v_region is shared report state, so this rewrite to "%" persists after the call,
                ' and the next line reads "%" as no region filter.
                If v_region.Equals("Todas Las Regiones") Then
                    v_region = "%"
                End If

#Region "Valores Dinamicos Series"
                ' "%" becomes the always-true "1=1" so the WHERE clause stays well formed. Any
                ' other value is placed as-is inside IN (...), so it has to arrive already written
                ' as a SQL list.
                Dim v_filtroRegion As String = If(v_region = "%", "1=1", "region in (" & v_region & ")")
                ' Every branch ends its window at v_fechaCorteReporte and ranks cities by net
                ' sales. When a city's net sales sum to zero, its plan sum is used instead, so a
                ' city with sales 0 and plan 500 ranks as 500.
                If v_periodo = "MAT" Then
                    ' MAT window: from one year before the cutoff up to the cutoff.
                    v_query = "SELECT TOP 5 CIUDAD FROM dashboards.V_DASHBOARD_GERENCIAL_SELLIN " &
              "WHERE " & v_filtroRegion & " AND LINEA='" & Replace(p_linea, "'", "''") & "' AND fecha_ord between dateadd(yy, -1, '" & v_fechaCorteReporte & "') " &
              " and  '" & v_fechaCorteReporte & "' GROUP BY CIUDAD ORDER BY case when SUM(valor_venta_neto)=0 then " &
              "SUM(valor_plan) else SUM(valor_venta_neto) end DESC"
                ElseIf v_periodo = "YTD" Then
                    ' YTD window: dateadd(yy, datediff(yy, 0, d), 0) counts whole years from the
                    ' SQL base date and adds them back, giving 1 January of the cutoff's year.
                    v_query = "SELECT TOP 5 CIUDAD FROM dashboards.V_DASHBOARD_GERENCIAL_SELLIN " &
                              "WHERE " & v_filtroRegion & " AND LINEA='" & Replace(p_linea, "'", "''") & "' AND fecha_ord between dateadd(yy, datediff(yy, 0, '" & v_fechaCorteReporte & "'), 0) " &
                              " and '" & v_fechaCorteReporte & "' GROUP BY CIUDAD ORDER BY case when SUM(valor_venta_neto)=0 then " &
                              "SUM(valor_plan) else SUM(valor_venta_neto) end DESC"
                ElseIf v_periodo = "QTD" Then
                    ' QTD window: integer division of the month count by 3, multiplied by 3, lands
                    ' on the quarter's first month. An August cutoff therefore starts the window
                    ' on 1 July.
                    v_query = "SELECT TOP 5 CIUDAD FROM dashboards.V_DASHBOARD_GERENCIAL_SELLIN " &
                              "WHERE " & v_filtroRegion & " AND LINEA='" & Replace(p_linea, "'", "''") & "' AND fecha_ord between dateadd(mm, 3 * (datediff(mm, 0, '" & v_fechaCorteReporte & "')/3), 0) " &
                              "and '" & v_fechaCorteReporte & "' GROUP BY CIUDAD ORDER BY case when SUM(valor_venta_neto)=0 then " &
                              "SUM(valor_plan) else SUM(valor_venta_neto) end DESC"
                Else
                    ' Any other period value gets the same year-start window as YTD.
                    v_query = "SELECT TOP 5 CIUDAD FROM dashboards.V_DASHBOARD_GERENCIAL_SELLIN " &
                            "WHERE " & v_filtroRegion & " AND LINEA='" & Replace(p_linea, "'", "''") & "' AND fecha_ord between dateadd(yy, datediff(yy, 0, '" & v_fechaCorteReporte & "'), 0) " &
                            " and '" & v_fechaCorteReporte & "' GROUP BY CIUDAD ORDER BY case when SUM(valor_venta_neto)=0 then " &
                            "SUM(valor_plan) else SUM(valor_venta_neto) end DESC"
                End If

                ' The result is read as a table whose CIUDAD column drives the loop below, with
                ' one series per row.
                tablavaloresSerie = ObtieneDatosComoDataSource(v_query)

                ' An empty ranking becomes a business exception that the first Catch shows as an
                ' error. The chart then keeps its binding, but gets no title or clones, and its
                ' template series is not hidden.
                If tablavaloresSerie.Rows.Count <= 0 Then
                    Throw New BusinessP360Exception("Error en la ejecución de consulta de TOP 5 ciudades en ventas, verifique la información, para region: " & v_region & " y para linea: " & p_linea)
                End If

#End Region

                ' The line name in the title is the uppercased LINEA value that the caller also
                ' uses for the series filters.
                TituloGrafica.Text = "Top 5 ciudades línea: " & p_linea
                TituloGrafica.TextColor = Color.FromName("Black")
                TituloGrafica.Alignment = StringAlignment.Center
                TituloGrafica.Dock = ChartTitleDockStyle.Top
                TituloGrafica.Font = New Font("Tahoma", 7)
                grafica.Titles.Add(TituloGrafica)


                For Each row As DataRow In tablavaloresSerie.Rows

                    ' row.Item returns Object and is converted to String implicitly, so a DBNull
                    ' city raises an InvalidCastException handled by the general Catch.
                    valor = row.Item("CIUDAD")

                    ' The two filters are combined with And below, so a series shows only rows of
                    ' this city within this line.
                    dataFilter1 = New DataFilter("ciudad", "System.String", DataFilterCondition.Equal, valor)
                    dataFilter2 = New DataFilter("linea", "System.String", DataFilterCondition.Equal, p_linea)

                    ' Cloning keeps the template's view and data bindings. The template stays in
                    ' the collection, and the clones are appended after it.
                    nuevaserie = CType(grafica.Series("SerieTipo_Ciudad").Clone, Series)
                    nuevaserie.Name = valor

                    nuevaserie.DataFiltersConjunctionMode = ConjunctionTypes.And
                    ' Filters copied from the template are removed, so only the city and line
                    ' conditions apply.
                    nuevaserie.DataFilters.Clear()
                    nuevaserie.DataFilters.AddRange(New DataFilter() {dataFilter1, dataFilter2})

                    nuevaserie.LegendText = valor

                    ' The colour comes from the row's rank. With three cities, only DarkBlue, Red
                    ' and Green are used.
                    grafica.Series.Add(nuevaserie)

                    'para cambiar el color de ventas y mantener los colores dinamicos de los plnes
                    nuevaserie.View.Color = Color.FromName(arraycolores_ValoresGrafica(tablavaloresSerie.Rows.IndexOf(row)))

                Next

                ' Series(0) is the series that precedes every appended clone. Hiding it leaves
                ' only the per-city series drawn.
                grafica.Series(0).Visible = False

            Else
                despliegaAlertaP360yMessageBox(Me.Container, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If


        Catch busEx As BusinessP360Exception
            ' Business errors show their own message. Neither Catch rethrows, so report building
            ' continues with this chart as far as it got.
            despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso, busEx.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            ' LeeExcepcion builds the alert text for any other exception.
            despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try

    End Sub

    ''' <summary>
    ''' Builds the pie chart for one product line as a single clone of the template series, filtered
    ''' only by line, with slice colours taken from the "Mixed" palette. Unlike the line chart, it
    ''' runs no ranking query and has no top-five limit or empty-result check.
    ''' </summary>
    Private Sub funcionCreayFiltraSeriesGraficas_Dinamicamente_PastelCiudades(ByVal grafica As XRChart, ByVal p_linea As String, ByVal p_color As Color, ByVal oDatasource As DS_SP_GetFactReporteSELLINPeriodos)
        Dim dataFilter2 As DataFilter
        Dim nuevaserie As Series

        Dim arraycolores_ValoresGrafica() As String = New String() {
            Drawing.Color.DarkBlue.Name,
            Drawing.Color.Red.Name,
            Drawing.Color.Green.Name,
            Drawing.Color.Orange.Name,
            Drawing.Color.SteelBlue.Name
         }

        Dim TituloGrafica As New DevExpress.XtraCharts.ChartTitle

        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                ' The title shows only the line name and is docked under the pie.
                TituloGrafica.Text = p_linea
                TituloGrafica.TextColor = Color.FromName("Black")
                TituloGrafica.Alignment = StringAlignment.Center
                TituloGrafica.Dock = ChartTitleDockStyle.Bottom
                TituloGrafica.Font = New Font("Tahoma", 8)

                grafica.Visible = True
                grafica.DataSource = oDatasource
                ' Slice colours come from this named palette; no per-point colour is set in this
                ' method.
                grafica.PaletteName = "Mixed"

                ' Nuevo filtro
                dataFilter2 = New DataFilter("linea", "System.String", DataFilterCondition.Equal, p_linea)

                ' Clonar serie ventas
                nuevaserie = CType(grafica.Series("SerieTipo_Ciudad").Clone, Series)
                nuevaserie.Name = p_linea

                nuevaserie.DataFiltersConjunctionMode = ConjunctionTypes.And
                nuevaserie.DataFilters.Clear()
                ' One filter in the array means the And mode has nothing else to combine with, so
                ' every row of this line in the dataset feeds the series.
                nuevaserie.DataFilters.AddRange(New DataFilter() {dataFilter2})
                nuevaserie.LegendText = p_linea

                grafica.Series.Add(nuevaserie)

                ' Hides the template so only the line's filtered series is drawn.
                grafica.Series(0).Visible = False

            Else
                despliegaAlertaP360yMessageBox(Me.Container, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As Exception
            ' Any failure shows an alert and is not rethrown, so the rest of the report still
            ' loads.
            despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try

    End Sub

    ''' <summary>
    ''' Loads data for each selected product line into its own numbered set of controls. The k-th
    ''' line uses band GroupHeaderLinea k, charts XrChart_Linea k and XrChart_PastelLinea k, pivot k
    ''' and rich text k. Each line gets a fresh dataset filtered to its code. A final fill loads the
    ''' report-wide MAT dataset with all selected filters.
    ''' </summary>
    Private Sub funcionCargadatosreporte()
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                ' The period parameter value is Object and is stored implicitly as String. Its
                ' value later selects the ranking window and is passed to the stored-procedure
                ' fill.
                v_periodo = Me.Parameters("p_periodo").Value
                'si el valor cambia cambia este codigo
                v_region = vg_region_ReportesP360

                ' Any region label containing "TODAS", in any letter case, becomes "%", which the
                ' chart query turns into no region filter.
                If v_region.ToUpper.Contains("TODAS") Then
                    v_region = "%"
                End If

                ' More than ten lines would need control sets past suffix 10, the highest this
                ' class references. The report is disposed and loading stops.
                If vg_array_LineasaGraficar.Length > 10 Then
                    despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_alertaEjecucionProceso, "La disposición de este reporte soporta un máximo de 10 líneas. Por favor seleccione ese límite de líneas y vuelva a ejecutar el reporte.", String.Empty, "informacion")
                    Me.Dispose()
                    Exit Sub
                End If

                ' The counter advances for every line, including lines with no data, so the k-th
                ' selected line always uses the k-th control set.
                Dim contadorlineas% = 0
                For Each linea_i As DataRowView In vg_array_LineasaGraficar

                    Dim oDataRow As DataRow = linea_i.Row
                    Dim nombregrafica$ = String.Empty
                    Dim namechartpastel, namecontrolpivot, namecontroltext, nombrelinea, strcolorLinea, index_Color_Serie As String
                    Dim seccionporrepetir_LineaBand$ = "GroupHeaderLinea1"
                    Dim codigolinea$

                    ' In VB + binds tighter than &, so a counter of 0 yields "GroupHeaderLinea1",
                    ' not "GroupHeaderLinea01".
                    seccionporrepetir_LineaBand = "GroupHeaderLinea" & contadorlineas + 1

                    ' The band is shown before the row check, so a line with no data still gets a
                    ' visible header band.
                    CType(Me.FindControl(seccionporrepetir_LineaBand, False), GroupHeaderBand).Visible = True

                    nombregrafica = "XrChart_Linea" & contadorlineas + 1

                    namechartpastel = "XrChart_PastelLinea" & contadorlineas + 1

                    namecontrolpivot = "XrPivotGrid_VentaDirecta_MAT_P" & contadorlineas + 1

                    namecontroltext = "XrRichText_pivot" & contadorlineas + 1

                    ' The uppercased name is passed unchanged as the series filter value, the
                    ' ranking query's LINEA value and the titles.
                    nombrelinea = If(IsDBNull(oDataRow("LINEA")), String.Empty, oDataRow("LINEA").ToString.ToUpper)
                    ' A null colour falls back to a fixed numeric string, which is converted
                    ' implicitly to an Int32 ARGB value when passed to Color.FromArgb.
                    strcolorLinea = If(IsDBNull(oDataRow("COLORGRAFICA")), "-16777216", oDataRow("COLORGRAFICA").ToString.ToUpper)
                    codigolinea = oDataRow("COD_LINEA")

                    ' Each code is prepended with a comma. Starting from an empty string, codes A
                    ' then B give "B,A,".
                    v_listaLineasSeleccionadas = codigolinea & "," & v_listaLineasSeleccionadas

                    ' Narrowing the shared filter table to this line's code makes the dataset hold
                    ' only this line's rows.
                    Dim tablaFiltrossoloConListadecodlinea As DataTable = ObtieneTabladeFiltrosSolodeCampoFiltrado(tablaFiltrosSeleccionadosenUserControlAnaliticsBIP360, "cod_linea", codigolinea)

                    ' A new dataset per line is needed because every chart and pivot keeps a
                    ' reference to its own. Refilling a single shared dataset would leave all ten
                    ' control sets showing the last line.
                    Dim oDS_SP_GetFactReporteSELLINPeriodos As New DS_SP_GetFactReporteSELLINPeriodos

                    ' The column list includes ciudad and linea, the two fields the chart series
                    ' filter on.
                    SP_GetFactReporteSELLINPeriodosTableAdapter.Fill(oDS_SP_GetFactReporteSELLINPeriodos.SP_GetFactReporteSELLINPeriodos, v_fechaCorteReporte, v_periodo, String.Empty, "ciudad,linea,fecha_ord", tablaFiltrossoloConListadecodlinea)

                    ' With no rows, the charts, pivot and caption keep their designer visibility,
                    ' and only the band shown above appears.
                    If oDS_SP_GetFactReporteSELLINPeriodos.Tables(0).Rows.Count > 0 Then

                        ' FindControl returns an XRControl, which is narrowed implicitly to
                        ' XRChart for the parameter.
                        funcionCreayFiltraSeriesGraficas_Dinamicamente_LineaTiempoCiudades(Me.FindControl(nombregrafica, False), nombrelinea, Color.FromArgb(strcolorLinea), oDS_SP_GetFactReporteSELLINPeriodos)

                        funcionCreayFiltraSeriesGraficas_Dinamicamente_PastelCiudades(Me.FindControl(namechartpastel, False), nombrelinea, Color.FromArgb(strcolorLinea), oDS_SP_GetFactReporteSELLINPeriodos)

                        ' The pivot reads the same per-line dataset as both charts.
                        CType(Me.FindControl(namecontrolpivot, False), XRPivotGrid).DataSource = oDS_SP_GetFactReporteSELLINPeriodos

                        CType(Me.FindControl(namecontrolpivot, False), XRPivotGrid).Visible = True
                        CType(Me.FindControl(namecontroltext, False), XRRichText).Visible = True
                        CType(Me.FindControl(namecontroltext, False), XRRichText).Text = nombrelinea

                    End If
                    contadorlineas = contadorlineas + 1

                Next
            Else
                despliegaAlertaP360yMessageBox(Me.Container, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

            ' This fill sits outside the permission If, so it runs whether or not the check
            ' passed. It uses the full filter table and groups only by fecha_ord.
            SP_GetFactReporteSELLINPeriodosTableAdapter.Fill(oDS_SP_GetFactReporteSELLINPeriodos_xfechaTodosFiltros.SP_GetFactReporteSELLINPeriodos, v_fechaCorteReporte, "MAT", String.Empty, "fecha_ord", tablaFiltrosSeleccionadosenUserControlAnaliticsBIP360)
        Catch ex As SqlClient.SqlException
            ' A VB exception thrown inside a Catch is not handled by the sibling Catch blocks, so
            ' this business exception goes to the caller.
            Throw New BusinessP360Exception(ex.Number, ex.Message, ex.Procedure)
        Catch busEx As BusinessP360Exception
            despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso, busEx.errorP360Mensaje, String.Empty, "error")
            ' Disposing ends the report after the alert.
            Me.Dispose()
        Catch ex As Exception
            ' The original exception is kept as InnerException, and the method's signature is
            ' appended to the message.
            Throw New Exception(ex.Message & " " & System.Reflection.MethodBase.GetCurrentMethod().ToString, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the three value captions of each of the ten pivot groups from the period. For example,
    ''' "YTD" gives "PLAN YTD", "VENTA YTD" and "VENTA YTD ANT " with a trailing space. The method
    ''' also fills header texts and logos from shared globals.
    ''' </summary>
    Public Sub funcionSeteaTitulosDinamicosCampos(ByVal p_periodo As String, ByVal p_fechaCorteReporte As Date)
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                Dim anioactual As Integer = p_fechaCorteReporte.Year
                Dim anioanterior As Integer = p_fechaCorteReporte.Year - 1

                'Escribe titulos de las columnas pivot de PLAN,VENTA DEL MES, VENTA DEL MES ANTERIOR

                'Periodo
                fieldvalorplanMAT_P1.Caption = "PLAN " & p_periodo
                ' Every suffix from P1 to P10 gets the same captions, matching the ten control
                ' sets allowed by the line cap.
                fieldvalorventanetoMAT_P1.Caption = "VENTA " & p_periodo
                fieldvalorventanetoanteriorMAT_P1.Caption = "VENTA " & p_periodo & " ANT "

                fieldvalorplanMAT_P2.Caption = "PLAN " & p_periodo
                fieldvalorventanetoMAT_P2.Caption = "VENTA " & p_periodo
                fieldvalorventanetoanteriorMAT_P2.Caption = "VENTA " & p_periodo & " ANT "

                fieldvalorplanMAT_P3.Caption = "PLAN " & p_periodo
                fieldvalorventanetoMAT_P3.Caption = "VENTA " & p_periodo
                fieldvalorventanetoanteriorMAT_P3.Caption = "VENTA " & p_periodo & " ANT "

                fieldvalorplanMAT_P4.Caption = "PLAN " & p_periodo
                fieldvalorventanetoMAT_P4.Caption = "VENTA " & p_periodo
                fieldvalorventanetoanteriorMAT_P4.Caption = "VENTA " & p_periodo & " ANT "

                fieldvalorplanMAT_P5.Caption = "PLAN " & p_periodo
                fieldvalorventanetoMAT_P5.Caption = "VENTA " & p_periodo
                fieldvalorventanetoanteriorMAT_P5.Caption = "VENTA " & p_periodo & " ANT "

                fieldvalorplanMAT_P6.Caption = "PLAN " & p_periodo
                fieldvalorventanetoMAT_P6.Caption = "VENTA " & p_periodo
                fieldvalorventanetoanteriorMAT_P6.Caption = "VENTA " & p_periodo & " ANT "

                fieldvalorplanMAT_P7.Caption = "PLAN " & p_periodo
                fieldvalorventanetoMAT_P7.Caption = "VENTA " & p_periodo
                fieldvalorventanetoanteriorMAT_P7.Caption = "VENTA " & p_periodo & " ANT "

                fieldvalorplanMAT_P8.Caption = "PLAN " & p_periodo
                fieldvalorventanetoMAT_P8.Caption = "VENTA " & p_periodo
                fieldvalorventanetoanteriorMAT_P8.Caption = "VENTA " & p_periodo & " ANT "


                fieldvalorplanMAT_P9.Caption = "PLAN " & p_periodo
                fieldvalorventanetoMAT_P9.Caption = "VENTA " & p_periodo
                fieldvalorventanetoanteriorMAT_P9.Caption = "VENTA " & p_periodo & " ANT "

                fieldvalorplanMAT_P10.Caption = "PLAN " & p_periodo
                fieldvalorventanetoMAT_P10.Caption = "VENTA " & p_periodo
                fieldvalorventanetoanteriorMAT_P10.Caption = "VENTA " & p_periodo & " ANT "

                ' The header text, labels and images come from shared globals, so they must be set
                ' before this method runs.
                XrRichTextTituloReporte.Text = vg_reporte_reportes_p360

                XrPictureLogoEmpresaImplementacion.Image = vg_imagen_mediana_logo_empresarial_laboratorio_implementacion
                XrPictureLogoGalteria.Image = vg_imagen_mediana_logo_Galteria

                XrRichText_DescripcionReporte.Text = My.Resources.recurso_reporte_Cyritia1_email_body

                XrRichTextEtiquetasRegiones.Text = vg_etiquetaRegiones_ReportesP360
                XrRichTextEtiquetasLineas.Text = vg_etiquetaLineas_ReportesP360

                'nombre de MES estático
                XrLabelFechaCorteReporte.Text = MonthName(v_fechaCorteReporte.Month, False) & " del " & v_fechaCorteReporte.Year.ToString

                XrRichTextTrademarkGalteria.Text = "Powered by: Pharma360° ™ Galteria ® Derechos Intelectuales"
            Else
                despliegaAlertaP360yMessageBox(Me.Container, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            ' Errors become an alert and are not rethrown.
            despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        End Try
    End Sub

    ''' <summary>
    ''' Gives the template series of all ten line charts the sales colour named in a shared global.
    ''' Color.FromName builds the colour from that name.
    ''' </summary>
    Private Sub funcionEstableceColoresSeries()


        Try
            'PARA LAS GRAFICAS DE VENTAS
            CType(CType(XrChart_Linea1.GetSeriesByName("SerieTipo_Ciudad"), Series), Series).View.Color = Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)
            CType(CType(XrChart_Linea2.GetSeriesByName("SerieTipo_Ciudad"), Series), Series).View.Color = Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)
            CType(CType(XrChart_Linea3.GetSeriesByName("SerieTipo_Ciudad"), Series), Series).View.Color = Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)
            CType(CType(XrChart_Linea4.GetSeriesByName("SerieTipo_Ciudad"), Series), Series).View.Color = Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)
            CType(CType(XrChart_Linea5.GetSeriesByName("SerieTipo_Ciudad"), Series), Series).View.Color = Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)
            CType(CType(XrChart_Linea6.GetSeriesByName("SerieTipo_Ciudad"), Series), Series).View.Color = Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)
            CType(CType(XrChart_Linea7.GetSeriesByName("SerieTipo_Ciudad"), Series), Series).View.Color = Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)
            CType(CType(XrChart_Linea8.GetSeriesByName("SerieTipo_Ciudad"), Series), Series).View.Color = Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)
            CType(CType(XrChart_Linea9.GetSeriesByName("SerieTipo_Ciudad"), Series), Series).View.Color = Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)
            CType(CType(XrChart_Linea10.GetSeriesByName("SerieTipo_Ciudad"), Series), Series).View.Color = Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)

        Catch ex As Exception

        End Try


    End Sub

End Class
