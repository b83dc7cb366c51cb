' Computes custom pivot-grid summaries for a management report and builds per-product chart series
' and panes at runtime. Two CustomSummary handlers replace the default aggregation of compliance
' fields with total sales divided by total plan over each cell's underlying rows. The
' CustomCellValue handler recomputes monthly sales, plan and compliance cells from only those
' drill-down rows whose row-field values equal the cell's own. Two chart builders clone template
' series for every row of oDataTableTop5Productos, filter each clone to one product and put each
' product in its own titled pane, then hide the templates and their panes. Exceptions inside each
' method's Try block are reported through despliegaAlertaP360 and not rethrown, so rendering
' continues.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports DevExpress.DataAccess.Native
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPivotGrid
Imports DevExpress.Data.PivotGrid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.UI.PivotGrid
Imports Pharma360.DS_SP_GetFactReporteSELLINPeriodos
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraTreeList.Data

Partial Public Class XtraReport_Gerencial
    Inherits DevExpress.XtraReports.UI.XtraReport


    ''' <summary>
    ''' Produces a ratio of sums, not an average of ratios: rows with sales 80 and plan 100 and
    ''' sales 30 and plan 50 give 110/150 ≈ 0.733, where averaging 0.8 and 0.6 would give 0.7.
    ''' </summary>
    Private Sub XrPivotGrid_rotacionRegion_CustomSummary_1(sender As Object, e As DevExpress.XtraReports.UI.PivotGrid.PivotGridCustomSummaryEventArgs) Handles XrPivotGrid_rotacionRegion.CustomSummary
        Try
            If e.DataField Is calcCump_regROT Or e.DataField Is calcCump_regROT_mes Then
                Dim ValorNeto, Plan As Decimal
                Dim ValorNetoMes, PlanMes As Decimal
                ' Summary type and percent format are set on the field object itself each time the
                ' event fires; with "p", a value of 0.733 is shown as a percentage of about 73.3.
                e.DataField.SummaryType = PivotSummaryType.Custom
                e.DataField.CellFormat.FormatType = FormatType.Numeric
                e.DataField.CellFormat.FormatString = "p"
                ' The drill-down source holds only the underlying data rows that fall into the
                ' cell being summarized.
                Dim ds As PivotDrillDownDataSource = e.CreateDrillDownDataSource()
                If e.DataField Is calcCump_regROT Then
                    For i As Integer = 0 To ds.RowCount - 1
                        Dim row As PivotDrillDownDataRow = ds(i)
                        ' A DBNull in either column cannot be converted by CDec, so the handler
                        ' ends in the alert and the cell keeps its default summary.
                        ValorNeto = CDec(row(fieldVALORVENTANETO_regROT)) + ValorNeto
                        Plan = CDec(row(fieldVALORPLAN_regROT)) + Plan
                    Next
                    ' When the plan total is zero, CustomValue is never assigned, which avoids a
                    ' division by zero.
                    If Plan <> 0 Then
                        e.CustomValue = ValorNeto / Plan
                    End If
                ElseIf e.DataField Is calcCump_regROT_mes Then
                    For i As Integer = 0 To ds.RowCount - 1
                        Dim row As PivotDrillDownDataRow = ds(i)
                        ValorNetoMes = CDec(row(fieldVALORVENTANETO_MES_regROT)) + ValorNetoMes
                        PlanMes = CDec(row(fieldVALORPLAN_Mes_regROT)) + PlanMes
                    Next
                    If PlanMes <> 0 Then
                        e.CustomValue = ValorNetoMes / PlanMes
                    End If
                End If
            End If
        Catch ex As Exception
            ' The error is shown to the user and swallowed, so the pivot keeps rendering with the
            ' value it already had.
            despliegaAlertaP360(Me.Container, My.Resources.mensaje_errorEjecucionProceso, ex.Message, String.Empty, My.Resources.error_icon32)
        End Try

    End Sub

    ''' <summary>
    ''' Same ratio-of-sums scheme as the region handler, applied to the line pivot's whole-period
    ''' and monthly compliance fields.
    ''' </summary>
    Private Sub XrPivotGrid_RotacionLinea_CustomSummary_1(sender As Object, e As DevExpress.XtraReports.UI.PivotGrid.PivotGridCustomSummaryEventArgs) Handles XrPivotGrid_RotacionLinea.CustomSummary
        Try
            If e.DataField Is calcCUMPMES_linROT Or e.DataField Is calcCUMP_linROT Then
                Dim Venta, Plan As Decimal
                Dim VentaMes, PlanMes As Decimal
                e.DataField.SummaryType = PivotSummaryType.Custom
                e.DataField.CellFormat.FormatType = FormatType.Numeric
                e.DataField.CellFormat.FormatString = "p"
                Dim ds As PivotDrillDownDataSource = e.CreateDrillDownDataSource()
                If e.DataField Is calcCUMP_linROT Then
                    For i As Integer = 0 To ds.RowCount - 1
                        Dim row As PivotDrillDownDataRow = ds(i)
                        Venta = CDec(row(fieldVENTA_linROT)) + Venta
                        Plan = CDec(row(fieldPLAN_linROT)) + Plan
                    Next
                    If Plan <> 0 Then
                        e.CustomValue = Venta / Plan
                    End If
                ElseIf e.DataField Is calcCUMPMES_linROT Then
                    For i As Integer = 0 To ds.RowCount - 1
                        Dim row As PivotDrillDownDataRow = ds(i)
                        VentaMes = CDec(row(fieldVENTAMES_linROT)) + VentaMes
                        PlanMes = CDec(row(fieldPLANMES_linROT)) + PlanMes
                    Next
                    If PlanMes <> 0 Then
                        e.CustomValue = VentaMes / PlanMes
                    End If
                End If
            End If

        Catch ex As Exception
            despliegaAlertaP360(Me.Container, My.Resources.mensaje_errorEjecucionProceso, ex.Message, String.Empty, My.Resources.error_icon32)
        End Try

    End Sub

    ''' <summary>
    ''' Overrides cell values for monthly sales, plan and compliance, counting only drill-down rows
    ''' that share every row-field value with the cell.
    ''' </summary>
    Private Sub XrPivotGrid_VentaDirectaProducto_CustomCellValue(sender As Object, e As DevExpress.XtraReports.UI.PivotGrid.PivotCellValueEventArgs) Handles XrPivotGrid_VentaDirectaProducto.CustomCellValue
        Try
            If e.DataField Is fieldVENTAMES_mesVTA Or e.DataField Is fieldPLANMES_mesVTA Then
                Dim ds As PivotDrillDownDataSource = e.CreateDrillDownDataSource()
                Dim sum As Double = 0
                ' CREA UN DICCIONAR PARA GUARDAR EL VALOR DE LAS FILAS DE LA CELDA 
                Dim rowFieldsValues As New Dictionary(Of XRPivotGridField, Object)()
                ' Captures the cell's own row-field values, which each drill-down row is compared
                ' against below.
                Dim tmpRowFields() As XRPivotGridField = e.GetRowFields()
                For Each field As XRPivotGridField In tmpRowFields
                    rowFieldsValues(field) = e.GetFieldValue(field)
                Next field
                ' REALIZA EL FILTRO PARA LA SUMATORIA
                For rowIndex As Integer = 0 To ds.RowCount - 1
                    ' The flag becomes True as soon as one row field differs, and such rows are
                    ' skipped; for example, a cell with row values X and Y sums only rows holding
                    ' exactly X and Y. Object.Equals treats two Nothing values as equal.
                    Dim isMatchRow As Boolean = False
                    For Each field As XRPivotGridField In tmpRowFields
                        If Not (Object.Equals(ds(rowIndex)(field), rowFieldsValues(field))) Then
                            isMatchRow = True
                            Exit For
                        End If
                    Next field
                    If isMatchRow Then
                        Continue For
                    End If
                    Dim row As PivotDrillDownDataRow = ds(rowIndex)
                    Dim cellSummaryValue As Double = Convert.ToDouble(row(e.DataField))
                    sum = sum + cellSummaryValue
                Next rowIndex
                ' When no row matches, the cell is set to 0 rather than keeping the pivot's own
                ' value.
                e.Value = sum
            End If

            'Si requiero validar el porcetaje de la Venta MES VTA
            If e.DataField Is calcCUMPmes_mesVTA Then
                ' Compliance for the monthly data uses the same row filter as above, but it
                ' accumulates sales and plan instead of the field's own value.
                Dim ds As PivotDrillDownDataSource = e.CreateDrillDownDataSource()

                Dim valorVenta, valorPlan As Decimal
                valorVenta = 0
                valorPlan = 0

                Dim valoResporcentaje As Double
                valoResporcentaje = 0

                ' CREA UN DICCIONAR PARA GUARDAR EL VALOR DE LAS FILAS DE LA CELDA 
                Dim rowFieldsValues As New Dictionary(Of XRPivotGridField, Object)()
                Dim tmpRowFields() As XRPivotGridField = e.GetRowFields()
                For Each field As XRPivotGridField In tmpRowFields
                    rowFieldsValues(field) = e.GetFieldValue(field)
                Next field

                ' REALIZA EL FILTRO PARA LA SUMATORIA
                For rowIndex As Integer = 0 To ds.RowCount - 1
                    Dim isMatchRow As Boolean = False
                    For Each field As XRPivotGridField In tmpRowFields
                        If Not (Object.Equals(ds(rowIndex)(field), rowFieldsValues(field))) Then
                            isMatchRow = True
                            Exit For
                        End If
                    Next field
                    If isMatchRow Then
                        Continue For
                    End If
                    Dim row As PivotDrillDownDataRow = ds(rowIndex)
                    valorVenta = CDec(row(fieldVENTAMES_mesVTA)) + valorVenta
                    valorPlan = CDec(row(fieldPLANMES_mesVTA)) + valorPlan
                    ' The ratio is recomputed from the running totals after each matching row, so
                    ' it ends as total sales over total plan: 80/100 = 0.8 after the first row,
                    ' then (80+30)/(100+50) ≈ 0.733.
                    If valorPlan <> 0 Then
                        valoResporcentaje = CDbl(valorVenta / valorPlan)
                    End If

                Next rowIndex

                ' If no row matches, or the plan total stays zero, the cell shows 0.
                e.Value = valoResporcentaje
            End If

        Catch ex As Exception
            despliegaAlertaP360(Me.Container, My.Resources.mensaje_errorEjecucionProceso, ex.Message, String.Empty, My.Resources.error_icon32)
        End Try


    End Sub

    ''' <summary>
    ''' For each product in the table, adds copies of the previous-sales, sales and plan templates,
    ''' each filtered to that product, and puts them in a new pane; five products yield fifteen
    ''' series and five panes.
    ''' </summary>
    Private Sub funcionCreayFiltraSeriesGraficas_Dinamicamente_PlanVentayAnt_Segmentos(grafica As XRChart)
        ' Any exception shows the alert, and the chart keeps whatever series and panes
        ' were added before it. If the product table is Nothing, nothing is added and the
        ' templates stay visible.
        Try
            Dim view1, view2, view3, view4 As XYDiagramSeriesViewBase
            Dim index As Integer = 0
            For Each row As DataRow In oDataTableTop5Productos.Rows
                index += 1
                Dim tmp_NomProducto As String = row.Item("PRODUCTO")
                Dim tmp_filtro = New DataFilter("producto", GetType(System.String).FullName, DataFilterCondition.Equal, tmp_NomProducto)

                'AGREGA LA SERIE DE LA VENTA MES ANT.
                Dim serieventaAnt_Nueva As Series = CType(grafica.Series("SerieTipo_VentaAnterior").Clone, Series)
                ' The series name is built from the product name, so each product gets its own
                ' series per template.
                serieventaAnt_Nueva.Name = "SerieVentaAnterior_" & tmp_NomProducto
                ' With a single filter in the list, the Or conjunction behaves the same as the
                ' filter alone: only points whose "producto" equals the product name are plotted.
                serieventaAnt_Nueva.DataFiltersConjunctionMode = ConjunctionTypes.[Or]
                serieventaAnt_Nueva.DataFilters.Clear()
                serieventaAnt_Nueva.DataFilters.AddRange(New DataFilter() {tmp_filtro})
                serieventaAnt_Nueva.LegendText = tmp_NomProducto
                ' Color.FromName resolves a named color, so the configured setting has to hold a
                ' known color name for the series to show a visible color.
                serieventaAnt_Nueva.View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SerieVentaAnterior_DashboardsandReportsP360)
                grafica.Series.Add(serieventaAnt_Nueva)
                view1 = CType(serieventaAnt_Nueva.View, XYDiagramSeriesViewBase)

                'AGREGA LA SERIE DE LA VENTA
                Dim serieventa_Nueva As Series = CType(grafica.Series("SerieTipo_Venta").Clone, Series)
                ' The sales copy shares the same filter instance as the previous-sales copy.
                serieventa_Nueva.Name = "SerieVenta_" & tmp_NomProducto
                serieventa_Nueva.DataFiltersConjunctionMode = ConjunctionTypes.[Or]
                serieventa_Nueva.DataFilters.Clear()
                serieventa_Nueva.DataFilters.AddRange(New DataFilter() {tmp_filtro})
                serieventa_Nueva.LegendText = tmp_NomProducto
                serieventa_Nueva.View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)
                grafica.Series.Add(serieventa_Nueva)
                view2 = CType(serieventa_Nueva.View, XYDiagramSeriesViewBase)

                'AGREGA LA SERIE DEL PLAN
                Dim serieventaPlan_Nueva As Series = CType(grafica.Series("SerieTipo_Plan").Clone, Series)
                ' The plan copy completes the three series that show together in this product's
                ' pane.
                serieventaPlan_Nueva.Name = "SeriePlan_" & tmp_NomProducto
                serieventaPlan_Nueva.DataFiltersConjunctionMode = ConjunctionTypes.[Or]
                serieventaPlan_Nueva.DataFilters.Clear()
                serieventaPlan_Nueva.DataFilters.AddRange(New DataFilter() {tmp_filtro})
                serieventaPlan_Nueva.LegendText = tmp_NomProducto
                serieventaPlan_Nueva.View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SeriePlan_DashboardsandReportsP360)
                grafica.Series.Add(serieventaPlan_Nueva)
                view3 = CType(serieventaPlan_Nueva.View, XYDiagramSeriesViewBase)


                'crea la nueva gráfica, adicionando series, para adicionar título decolor azul
                '1. Diagram Pane
                Dim diagram As XYDiagram = DirectCast(grafica.Diagram, XYDiagram)
                ' UseWeight sizes the product panes by their relative weights instead of fixed
                ' pixel sizes, so they share the diagram's space.
                Dim pane As New XYDiagramPane()
                pane.Name = tmp_NomProducto
                pane.Title.Text = tmp_NomProducto
                pane.Title.Alignment = System.Drawing.StringAlignment.Center
                pane.Title.Visible = True
                pane.Title.Font = New System.Drawing.Font("Tahoma", 8, FontStyle.Regular)
                pane.SizeMode = PaneSizeMode.UseWeight
                diagram.Panes.Add(pane)

                '2. Diagram Panes
                view1.Pane = pane
                ' Moving all three views onto the new pane groups one product's previous sales,
                ' sales and plan under the pane's title.
                view2.Pane = pane
                view3.Pane = pane

            Next

            'Hay que ocultar las series que se usaron como base
            grafica.Series("SerieTipo_VentaAnterior").Visible = False
            ' The templates are hidden only after the loop, because every iteration clones them.
            grafica.Series("SerieTipo_Venta").Visible = False
            grafica.Series("SerieTipo_Plan").Visible = False

            'debemos ocultar los panel de Info de los productos nulos idx posiciones"
            view2 = CType(grafica.Series("SerieTipo_VentaAnterior").View, XYDiagramSeriesViewBase)
            ' Hides the pane each template is assigned to, so no empty pane shows beside the
            ' per-product panes.
            view2.Pane.Visible = False
            view2 = CType(grafica.Series("SerieTipo_Venta").View, XYDiagramSeriesViewBase)
            view2.Pane.Visible = False
            view2 = CType(grafica.Series("SerieTipo_Plan").View, XYDiagramSeriesViewBase)
            view2.Pane.Visible = False

        Catch ex As Exception
            despliegaAlertaP360(Me.Container, My.Resources.mensaje_errorEjecucionProceso, ex.Message, String.Empty, My.Resources.error_icon32)
        End Try

    End Sub


    ''' <summary>
    ''' Builds one pane per product holding a sales copy and a rotation copy. The sales copy is
    ''' bound to the first table of the given dataset, while the rotation copy keeps its template's
    ''' data source.
    ''' </summary>
    Private Sub funcionCreayFiltraSeriesGraficas_Dinamicamente_VentayRotacion_Segmentos(grafica As XRChart, oDatasourceVentas As DS_SP_GetFactReporteSELLINPeriodos)
        Dim view4, view3, view2 As XYDiagramSeriesViewBase
        ' This cast runs before the Try, so a chart whose diagram is not an XYDiagram throws to
        ' the caller instead of showing the alert.
        Dim diagram As XYDiagram = DirectCast(grafica.Diagram, XYDiagram)
        Dim pane As XYDiagramPane = Nothing
        Dim index As Integer = 0
        ' As in the other builder, an exception shows the alert and leaves the chart partly built. A
        ' Nothing product table stops it before any series is added or any template is hidden.
        Try
            For Each row As DataRow In Me.oDataTableTop5Productos.Rows
                index += 1
                Dim tmp_NomProducto As String = row.Item("PRODUCTO")
                Dim tmp_filtro = New DataFilter("producto", GetType(System.String).FullName, DataFilterCondition.Equal, tmp_NomProducto)

                'Crea los objetos de las series aclarando la fuente de datos
                Dim serieventa_Nueva As Series = CType(grafica.Series("SerieTipo_Venta").Clone, Series)
                ' Tables(0) must exist; an empty dataset throws and ends in the alert after
                ' earlier products were already added.
                serieventa_Nueva.DataSource = oDatasourceVentas.Tables(0)
                serieventa_Nueva.Name = "SerieVenta_" & tmp_NomProducto
                serieventa_Nueva.DataFiltersConjunctionMode = ConjunctionTypes.[Or]
                serieventa_Nueva.DataFilters.Clear()
                serieventa_Nueva.DataFilters.AddRange(New DataFilter() {tmp_filtro})
                serieventa_Nueva.LegendText = tmp_NomProducto
                serieventa_Nueva.View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLIN_SerieVentaActual_DashboardsandReportsP360)
                grafica.Series.Add(serieventa_Nueva)
                view2 = CType(serieventa_Nueva.View, XYDiagramSeriesViewBase)

                Dim serieRota_Nueva As Series = CType(grafica.Series("SerieTipo_rotacion").Clone, Series)
                ' A new filter instance is created for the rotation copy, so the two series do not
                ' share a DataFilter object.
                tmp_filtro = New DataFilter("producto", GetType(System.String).FullName, DataFilterCondition.Equal, tmp_NomProducto)
                ' The rotation copy uses the "SeriePlan_" prefix, so its name differs from the
                ' sales copy's "SerieVenta_" name for the same product.
                serieRota_Nueva.Name = "SeriePlan_" & tmp_NomProducto
                serieRota_Nueva.DataFiltersConjunctionMode = ConjunctionTypes.[Or]
                serieRota_Nueva.DataFilters.Clear()
                serieRota_Nueva.DataFilters.AddRange(New DataFilter() {tmp_filtro})
                serieRota_Nueva.LegendText = tmp_NomProducto
                serieRota_Nueva.View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLOUT_SerieVentaActual_DashboardsandReportsP360)
                grafica.Series.Add(serieRota_Nueva)
                view3 = CType(serieRota_Nueva.View, XYDiagramSeriesViewBase)


                '---------------------------------------------------------------------------------------------------
                'crear nuevos Pane Para el diagrama, el Pancel del Titulo
                pane = New XYDiagramPane()
                ' Pane titles here are bold, while the other builder uses a regular font.
                pane.Name = tmp_NomProducto
                pane.Title.Text = tmp_NomProducto
                pane.Title.Alignment = System.Drawing.StringAlignment.Center
                pane.Title.Visible = True
                pane.Title.Font = New System.Drawing.Font("Tahoma", 8, FontStyle.Bold)
                pane.SizeMode = PaneSizeMode.UseWeight
                diagram.Panes.Add(pane)

                ' Asignar los panes a las series de la grafica
                view2.Pane = pane
                ' Both views go into the product's pane, so sales and rotation for that product
                ' appear under one title.
                view3.Pane = pane

            Next

            'ocultar las series que se usaron como base
            grafica.Series("SerieTipo_Venta").Visible = False
            ' Templates are hidden after cloning so they do not draw next to their per-product
            ' copies.
            grafica.Series("SerieTipo_rotacion").Visible = False

            'ocultar los panel e informacion de las ultimas posiciones
            view2 = CType(grafica.Series("SerieTipo_Venta").View, XYDiagramSeriesViewBase)
            ' Hides the panes the templates occupy; view2 is reused only as a temporary holder for
            ' each template's view.
            view2.Pane.Visible = False
            view2 = CType(grafica.Series("SerieTipo_rotacion").View, XYDiagramSeriesViewBase)
            view2.Pane.Visible = False

        Catch ex As Exception
            despliegaAlertaP360(Me.Container, My.Resources.mensaje_errorEjecucionProceso, ex.Message, String.Empty, My.Resources.error_icon32)
        End Try

    End Sub

End Class

