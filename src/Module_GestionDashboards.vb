' Applies per-series custom colors to DevExpress dashboards, after first putting a downloaded logo
' into the dashboard title. estableceConfiguracionColoresDashboard uses the dashboard's file name
' to pick a data source, one or two time-series charts and a list of measure-field/color pairs.
' createColorDataTableByArgument then expands that list into one row per month per field.
' CreateColorSchemeEntryP360 turns each row into a color scheme entry, keyed by the month label
' and the measure, and the entry is added to the dashboard's ColorScheme. The data source, charts
' and color table are module-level fields, so they hold whatever the most recent call assigned,
' and failures are logged through registraLogConeccionyAccion rather than thrown.
Option Explicit On

Imports System.Data.SqlClient
Imports System.Drawing
Imports System.IO
Imports DevExpress.DashboardCommon

Module Module_GestionDashboards

    ''' <summary>
    ''' Data source picked by the file-name case; every color scheme entry built later is bound to
    ''' it.
    ''' </summary>
    Private dataSourceDashboardP360 As IDashboardDataSource
    ''' <summary>
    ''' Chart for the value series; its first argument is switched to Hue coloring when colors are
    ''' created.
    ''' </summary>
    Private graficaSerialLinealDashboardP360_Valores As ChartDashboardItem
    ''' <summary>
    ''' Chart for the unit series; the two Integral cases don't assign it, so it keeps the value
    ''' from an earlier call, or Nothing if no case has set it yet.
    ''' </summary>
    Private graficaSerialLinealDashboardP360_Unidades As ChartDashboardItem
    ''' <summary>
    ''' Rows of month label, measure field name and Color, built by createColorDataTableByArgument
    ''' and read by the ColorScheme loop.
    ''' </summary>
    Private colorDataTableByArgument As DataTable

    ''' <summary>
    ''' Pairs a measure field name in the dashboard data source with the Color its series should
    ''' get; one instance per series, collected per dashboard case and then repeated across every
    ''' month.
    ''' </summary>
    Private Class CamposyColoresSeriesDashboardLinealDashboardP360
        Public Sub New(nombreCampoSerie As String, colorCampoSerie As Color)
            Me.nombreCampoSerie = nombreCampoSerie
            Me.colorCampoSerie = colorCampoSerie
        End Sub

        Private nombreCampoSerie As String
        Private colorCampoSerie As Color

        Public Property GetNombreCampoSerie As String
            Get
                Return nombreCampoSerie
            End Get
            Set(value As String)
                nombreCampoSerie = value
            End Set
        End Property

        Public Property GetColorCampoSerie As Color
            Get
                Return colorCampoSerie
            End Get
            Set(value As Color)
                colorCampoSerie = value
            End Set
        End Property
    End Class


    ''2025-02-20. Funciones para subir la imagen de la empresa al dashboard
    Private Sub ActualizarLogoEnTitulo(dashboard As Dashboard)
        ' Downloads the logo bytes from the URL held in
        ' vg_URL_logo_empresarial_laboratorio_implementacion and stores them as the title image;
        ' any error is logged and swallowed, so the caller's color setup still runs.
        Try
            ' Define la nueva URL del logo.
            Dim v_URL_logo_empresarial As String = vg_URL_logo_empresarial_laboratorio_implementacion
            ' Accede a la sección de Title en el dashboard.
            Dim title = dashboard.Title
            If title IsNot Nothing Then
                ' Actualiza la imagen en el DashboardTitle.
                Using client = New Net.WebClient()
                    ' DownloadData blocks until the whole image is fetched; a network or HTTP
                    ' error throws into the Catch below before ImageData is assigned, so the title
                    ' keeps its previous image.
                    Dim imageData = client.DownloadData(v_URL_logo_empresarial)

                    title.ImageData = imageData
                End Using
                registraLogConeccionyAccion(vg_usuario, "Logo de la empresa actualizado en el título del dashboard.")

            Else
                registraLogConeccionyAccion(vg_usuario, "No se encontró la sección de título en el dashboard para actualizar el logo.")
            End If
        Catch ex As Exception
            registraLogConeccionyAccion(vg_usuario, $"Error al actualizar el logo en el título del dashboard: {ex.Message}")
        End Try
    End Sub


    ''' <summary>
    ''' Returns the same dashboard it receives, with the logo updated and, for recognised file
    ''' names, color scheme entries appended; on an exception the error is logged and the dashboard
    ''' is returned as modified up to that point.
    ''' </summary>
    Public Function estableceConfiguracionColoresDashboard(dashboard As DevExpress.DashboardCommon.Dashboard, ByVal v_URIDashboardaEjecutar As String) As DevExpress.DashboardCommon.Dashboard
        Try
            ' Runs first and has its own Try, so a logo failure never stops the coloring below.
            ActualizarLogoEnTitulo(dashboard) '2025-02-20. Solución OPRWL-2
            Dim v_seCreanColores As Boolean = False

            registraLogConeccionyAccion(vg_usuario, $"frmDashboardsP360: Inicio establecimiento de colores personalizados en series para el dashboard: {v_URIDashboardaEjecutar}")

            'Realiza proceso de creación de serie y color, sólo para dashboards, establecidos en el WH_DashboardsP360
            Dim listaCamposSeriesDashboardLinealDashboardP360 As New List(Of CamposyColoresSeriesDashboardLinealDashboardP360)

            'Evaluaciones por parte en el título del dashboard
            Select Case Path.GetFileName(v_URIDashboardaEjecutar).ToUpper
                ' Only the file name is compared, upper-cased, so the folder and letter case don't
                ' matter; for example, a path ending in DashboardLineas.xml matches here. These
                ' two dashboards share six series: three value fields and three unit fields, each
                ' trio colored as previous sale, current sale and plan with the SELLIN colors.
                Case "DASHBOARDLINEAS.XML", "DASHBOARDFUERZAVENTAS.XML"

                    ' Looked up by name, so the name must match the data source defined in the
                    ' dashboard XML.
                    dataSourceDashboardP360 = dashboard.DataSources.Item("DS_DASHBOARD_GENERICO_P360")
                    graficaSerialLinealDashboardP360_Valores = CType(dashboard.Items.Item("chartDashboardGraficaSerialTiempo_Valores"), ChartDashboardItem)
                    graficaSerialLinealDashboardP360_Unidades = CType(dashboard.Items.Item("chartDashboardGraficaSerialTiempo_Unidades"), ChartDashboardItem)

                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("VALOR_VENTA_NETO_MLY", Color.FromName(vg_color_ChartSELLIN_SerieVentaAnterior_DashboardsandReportsP360)))
                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("VALOR_VENTA_NETO", Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)))
                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("VALOR_PLAN", Color.FromName(vg_color_ChartSELLIN_SeriePlan_DashboardsandReportsP360)))

                    ' Unit fields reuse the same three colors as the value fields, so matching
                    ' series look alike across the two charts.
                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("UNIDADES_REALES_MLY", Color.FromName(vg_color_ChartSELLIN_SerieVentaAnterior_DashboardsandReportsP360)))
                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("UNIDADES_REALES", Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)))
                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("UNIDADES_PLAN", Color.FromName(vg_color_ChartSELLIN_SeriePlan_DashboardsandReportsP360)))

                    colorDataTableByArgument = createColorDataTableByArgument(listaCamposSeriesDashboardLinealDashboardP360)

                    v_seCreanColores = True

                ' Only the three value fields get colors here, but both charts are still looked
                ' up, so the Unidades chart is also switched to Hue below.
                Case "DASHBOARDGEOGRAFICO.XML"
                    dataSourceDashboardP360 = dashboard.DataSources.Item("DS_DASHBOARD_GENERICO_P360")
                    graficaSerialLinealDashboardP360_Valores = CType(dashboard.Items.Item("chartDashboardGraficaSerialTiempo_Valores"), ChartDashboardItem)
                    graficaSerialLinealDashboardP360_Unidades = CType(dashboard.Items.Item("chartDashboardGraficaSerialTiempo_Unidades"), ChartDashboardItem)

                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("VALOR_VENTA_NETO_MLY", Color.FromName(vg_color_ChartSELLIN_SerieVentaAnterior_DashboardsandReportsP360)))
                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("VALOR_VENTA_NETO", Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)))
                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("VALOR_PLAN", Color.FromName(vg_color_ChartSELLIN_SeriePlan_DashboardsandReportsP360)))

                    colorDataTableByArgument = createColorDataTableByArgument(listaCamposSeriesDashboardLinealDashboardP360)

                    v_seCreanColores = True

                ' Same six fields as the first case, but with the SELLOUT color set.
                Case "DASHBOARDLINEASSELLOUT.XML"
                    dataSourceDashboardP360 = dashboard.DataSources.Item("DS_DASHBOARD_GENERICO_P360")
                    graficaSerialLinealDashboardP360_Valores = CType(dashboard.Items.Item("chartDashboardGraficaSerialTiempo_Valores"), ChartDashboardItem)
                    graficaSerialLinealDashboardP360_Unidades = CType(dashboard.Items.Item("chartDashboardGraficaSerialTiempo_Unidades"), ChartDashboardItem)

                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("VALOR_VENTA_NETO_MLY", Color.FromName(vg_color_ChartSELLOUT_SerieVentaAnterior_DashboardsandReportsP360)))
                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("VALOR_VENTA_NETO", Color.FromName(vg_color_ChartSELLOUT_SerieVentaActual_DashboardsandReportsP360)))
                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("VALOR_PLAN", Color.FromName(vg_color_ChartSELLOUT_SeriePlan_DashboardsandReportsP360)))

                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("UNIDADES_REALES_MLY", Color.FromName(vg_color_ChartSELLOUT_SerieVentaAnterior_DashboardsandReportsP360)))
                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("UNIDADES_REALES", Color.FromName(vg_color_ChartSELLOUT_SerieVentaActual_DashboardsandReportsP360)))
                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("UNIDADES_PLAN", Color.FromName(vg_color_ChartSELLOUT_SeriePlan_DashboardsandReportsP360)))

                    colorDataTableByArgument = createColorDataTableByArgument(listaCamposSeriesDashboardLinealDashboardP360)

                    v_seCreanColores = True

                ' Ten series: vta_ fields take SELLIN colors, rot_ fields take SELLOUT colors, and
                ' the market/lab pairs take the AUDITS colors. Only the Valores chart is looked up
                ' in this case.
                Case "DASHBOARDINTEGRAL360YPERSONA_CONMERCADO_UNIDADES.XML"
                    dataSourceDashboardP360 = dashboard.DataSources.Item("DS_DASHBOARD_GENERICO_P360")
                    graficaSerialLinealDashboardP360_Valores = CType(dashboard.Items.Item("chartDashboardGraficaSerialTiempo_Valores"), ChartDashboardItem)

                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("vta_venta_valores_ant", Color.FromName(vg_color_ChartSELLIN_SerieVentaAnterior_DashboardsandReportsP360)))
                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("vta_venta_valores_act", Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)))
                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("vta_plan_valores_act", Color.FromName(vg_color_ChartSELLIN_SeriePlan_DashboardsandReportsP360)))


                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("rot_venta_valores_ant", Color.FromName(vg_color_ChartSELLOUT_SerieVentaAnterior_DashboardsandReportsP360)))
                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("rot_venta_valores_act", Color.FromName(vg_color_ChartSELLOUT_SerieVentaActual_DashboardsandReportsP360)))
                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("rot_plan_valores_act", Color.FromName(vg_color_ChartSELLOUT_SeriePlan_DashboardsandReportsP360)))

                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("rx_mcdo_act", Color.FromName(vg_color_ChartAUDITS_SerieDataMercado_DashboardsandReportsP360)))
                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("rx_lab_act", Color.FromName(vg_color_ChartAUDITS_SerieDataLaboratorio_DashboardsandReportsP360)))

                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("mdo_unidades_mcdo_act", Color.FromName(vg_color_ChartAUDITS_SerieDataMercado_DashboardsandReportsP360)))
                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("mdo_unidades_lab_act", Color.FromName(vg_color_ChartAUDITS_SerieDataLaboratorio_DashboardsandReportsP360)))

                    colorDataTableByArgument = createColorDataTableByArgument(listaCamposSeriesDashboardLinealDashboardP360)

                    v_seCreanColores = True

                ' Identical to the units variant except that the last pair uses the mdo_valores_
                ' fields instead of the mdo_unidades_ fields.
                Case "DASHBOARDINTEGRAL360YPERSONA_CONMERCADO_VALORES.XML"
                    dataSourceDashboardP360 = dashboard.DataSources.Item("DS_DASHBOARD_GENERICO_P360")
                    graficaSerialLinealDashboardP360_Valores = CType(dashboard.Items.Item("chartDashboardGraficaSerialTiempo_Valores"), ChartDashboardItem)

                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("vta_venta_valores_ant", Color.FromName(vg_color_ChartSELLIN_SerieVentaAnterior_DashboardsandReportsP360)))
                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("vta_venta_valores_act", Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)))
                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("vta_plan_valores_act", Color.FromName(vg_color_ChartSELLIN_SeriePlan_DashboardsandReportsP360)))

                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("rot_venta_valores_ant", Color.FromName(vg_color_ChartSELLOUT_SerieVentaAnterior_DashboardsandReportsP360)))
                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("rot_venta_valores_act", Color.FromName(vg_color_ChartSELLOUT_SerieVentaActual_DashboardsandReportsP360)))
                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("rot_plan_valores_act", Color.FromName(vg_color_ChartSELLOUT_SeriePlan_DashboardsandReportsP360)))

                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("rx_mcdo_act", Color.FromName(vg_color_ChartAUDITS_SerieDataMercado_DashboardsandReportsP360)))
                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("rx_lab_act", Color.FromName(vg_color_ChartAUDITS_SerieDataLaboratorio_DashboardsandReportsP360)))

                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("mdo_valores_mcdo_act", Color.FromName(vg_color_ChartAUDITS_SerieDataMercado_DashboardsandReportsP360)))
                    listaCamposSeriesDashboardLinealDashboardP360.Add(New CamposyColoresSeriesDashboardLinealDashboardP360("mdo_valores_lab_act", Color.FromName(vg_color_ChartAUDITS_SerieDataLaboratorio_DashboardsandReportsP360)))

                    colorDataTableByArgument = createColorDataTableByArgument(listaCamposSeriesDashboardLinealDashboardP360)

                    v_seCreanColores = True

                ' Listed but does nothing, so v_seCreanColores stays False and the dashboard is
                ' logged as not colored, the same as any unknown name.
                Case "DASHBOARDLINEASSELLOUTSTOCK.XML"

                Case Else
                    v_seCreanColores = False
            End Select

            If v_seCreanColores Then
                ' The row count is months times fields; for example, six fields over 48 months
                ' prints 288.
                Console.WriteLine("Se crearon un total de: " & colorDataTableByArgument.Rows.Count.ToString & " colores")

                'Establece el color para cada uno de los indicadores
                If Not IsNothing(graficaSerialLinealDashboardP360_Valores) Then
                    ' Switches the first argument to Hue coloring, the mode in which DevExpress
                    ' applies ColorScheme colors to chart arguments; if the chart has no argument,
                    ' Item(0) throws and the outer Catch logs it.
                    graficaSerialLinealDashboardP360_Valores.Arguments.Item(0).ColoringMode = ColoringMode.Hue
                End If
                If Not IsNothing(graficaSerialLinealDashboardP360_Unidades) Then
                    graficaSerialLinealDashboardP360_Unidades.Arguments.Item(0).ColoringMode = ColoringMode.Hue
                End If

                ' One scheme entry per table row, all bound to the data source chosen above and
                ' each with a measure key, so a color applies only to its own month label and
                ' field.
                For Each dataRow2 As DataRow In colorDataTableByArgument.Rows
                    dashboard.ColorScheme.Add(CreateColorSchemeEntryP360(dataRow2, dataSourceDashboardP360, True))
                Next

                registraLogConeccionyAccion(vg_usuario, "frmDashboardsP360: Fin establecimiento de colores personalizados en series para el dashboard: " & v_URIDashboardaEjecutar)
            Else
                registraLogConeccionyAccion(vg_usuario, "frmDashboardsP360: Se determinó no establecer colores personalizados en series para el dashboard: " & v_URIDashboardaEjecutar)
            End If

            Return dashboard
        Catch ex As Exception
            registraLogConeccionyAccion(vg_usuario, "estableceConfiguracionColoresDashboard: Error en el establecimiento de colores del dashboard. Error: " & ex.Message)
            Return dashboard
        End Try

    End Function


    ''' <summary>
    ''' Builds one ColorSchemeEntry from a color table row: a dimension key on calc_serie_fecha_ord
    ''' with the row's month label, an optional measure key on the row's field name, and the row's
    ''' color, all bound to dataSource.
    ''' </summary>
    Private Function CreateColorSchemeEntryP360(ByVal colorSchemeRecord As DataRow, ByVal dataSource As IDashboardDataSource, ByVal includeMeasures As Boolean) As ColorSchemeEntry
        Try
            Dim dimensionDefinitionName As String = "calc_serie_fecha_ord"
            Dim entry As New ColorSchemeEntry()
            ' These column names must match the ones created in createColorDataTableByArgument, or
            ' the lookup throws and the Catch runs.
            Dim val1Field As String = CType(colorSchemeRecord("MedidaoSerieP360"), String)
            Dim val1Color As Color = CType(colorSchemeRecord("ColorSerieP360"), Color)
            Dim dimensionDefinition As New DimensionDefinition(dimensionDefinitionName)
            Dim measureDefinition1 As New MeasureDefinition(val1Field)

            ' The key value is the row's month-label string, so it matches only data whose
            ' calc_serie_fecha_ord gives exactly the same text.
            entry.DimensionKeys.Add(New ColorSchemeDimensionKey(dimensionDefinition, colorSchemeRecord(dimensionDefinitionName)))

            ' The only caller passes True, so every entry is limited to one measure rather than to
            ' the whole month.
            If includeMeasures Then
                entry.MeasureKey = New ColorSchemeMeasureKey(measureDefinition1)
            End If

            entry.ColorDefinition = New ColorDefinition(val1Color)
            entry.DataSource = dataSource

            Return entry
        Catch ex As Exception
            ' On error the wait form is closed and the error logged; the function then ends
            ' without a Return, so the caller receives Nothing.
            cerrarP360WaitForm()
            registraLogConeccionyAccion(vg_usuario, "CreateColorSchemeEntryP360: Error en el establecimiento de color del dashboard. Error: " & ex.Message)
        End Try
    End Function


    ''' <summary>
    ''' Expands the field/color list into a table with one row per month per field, running from
    ''' January three years back through December of the current year.
    ''' </summary>
    Private Function createColorDataTableByArgument(ByVal listaCamposSeriesDashboardLinealDashboardP360 As List(Of CamposyColoresSeriesDashboardLinealDashboardP360)) As DataTable
        'Crea estructura de la tabla temporal
        Dim dimensionDefinitionName As String = "calc_serie_fecha_ord"
        ' If the current year is Y, the range runs from January of Y-3 to December of Y, which is
        ' 4 × 12 = 48 months; three fields give 144 rows and ten fields give 480.
        Dim periodoActual As Integer = Today.Year

        Dim fechaInicial As New Date(periodoActual - 3, 1, 1)
        ' The end is set on day 1 so that the monthly steps from January 1 land on it exactly and
        ' December is included by the <= test.
        Dim fechaFinal As New Date(periodoActual, 12, 1)
        Dim fechaActual As Date
        fechaActual = fechaInicial
        Dim serieAñoSerial As String
        Dim serieMes As String
        Dim serieFechaSerial As String


        Dim colorDataTableByArgument As New DataTable()
        colorDataTableByArgument.Columns.Add(dimensionDefinitionName, GetType(String))
        colorDataTableByArgument.Columns.Add("MedidaoSerieP360", GetType(String))
        colorDataTableByArgument.Columns.Add("ColorSerieP360", GetType(Color))

        While fechaActual <= fechaFinal
            serieAñoSerial = fechaActual.Year.ToString
            ' The month name comes from the current culture, so the label's language follows the
            ' machine settings and must match how calc_serie_fecha_ord is written in the data.
            serieMes = fechaActual.ToString("MMMM")
            ' The label is the full month name, a space, then the four-digit year.
            serieFechaSerial = serieMes & " " & serieAñoSerial

            For Each colorCampoSeleccionado As CamposyColoresSeriesDashboardLinealDashboardP360 In listaCamposSeriesDashboardLinealDashboardP360
                ' Values are given in the same order as the three columns added above.
                colorDataTableByArgument.Rows.Add(serieFechaSerial, colorCampoSeleccionado.GetNombreCampoSerie, colorCampoSeleccionado.GetColorCampoSerie)
            Next
            ' Stepping from day 1 means AddMonths never has to shorten a month end, so no month is
            ' skipped.
            fechaActual = fechaActual.AddMonths(1)
        End While

        Return colorDataTableByArgument
    End Function


End Module
