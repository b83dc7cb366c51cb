' Drives a DevExpress report on prescription productivity. Before printing, it reads the cut-off
' date parameter, sets dynamic titles, loads the data, copies the campaign description into two
' rich-text boxes and applies series colours. Two pivot grids share one CustomSummary handler.
' That handler replaces the totals of selected data fields with sums and ratios taken from each
' cell's drill-down rows, using laboratory and fiscal-start values held in shared variables. A
' shared PrintCell handler then shades participation cells green when their ratio is above a
' target.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraRichEdit.API.Native
Partial Public Class XtraReportProductividadRecetaria
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Builds the designer components first, because the chart series registered next belong to
    ''' them.
    ''' </summary>
    Public Sub New()

        Try

            InitializeComponent()
            funcionRegistraseries()


        Catch ex As Exception

            ' Any failure is rethrown as a new Exception whose message is the original message
            ' followed by this method's signature text.
            Throw New Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod().ToString)

        End Try

    End Sub

    ''' <summary>
    ''' Runs on the report's BeforePrint event. The cut-off date is read first because the title
    ''' helper receives it and the pivot summaries read it later from the same variable.
    ''' </summary>
    Private Sub XtraReportFuerzaVentas_BeforePrint(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.BeforePrint

        Try

            ' CDate fails if the parameter is empty or not a date, and that failure goes to the
            ' general catch below.
            v_fechaCorteReporte = CDate(Me.Parameters("p_fechaCorteReporte").Value)

            ' The titles are set from the cut-off date before the data loads.
            funcionSeteaTitulosDinamicosCampos(v_fechaCorteReporte)

            funcionCargadatosreporte()

            ' Both description boxes receive the same text.
            XrRichText_descripcion1Campana.Text = v_descripcionCampana
            XrRichText_descripcion2Campana.Text = v_descripcionCampana

            funcionEstableceColoresSeries()

        Catch ex As BusinessP360Exception

            ' A business error is shown as an alert plus a message box carrying the exception's
            ' own message.
            despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")

            ' After a business error printing is cancelled so the report is not printed with
            ' partial data.
            e.Cancel = True

        Catch ex As Exception

            ' Other errors are wrapped with this handler's signature and rethrown, so printing
            ' does not continue silently.
            Throw New Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod().ToString)

        End Try

    End Sub

    ''' <summary>
    ''' Serves both pivot grids. It computes a custom value only for the data fields listed below;
    ''' every other field keeps its normal summary. Errors are shown as an alert and are not
    ''' rethrown, so one bad cell does not stop the report.
    ''' </summary>
    Private Sub XrPivotGrid_ProductividadRecetaria_CustomSummary(sender As Object, e As DevExpress.XtraReports.UI.PivotGrid.PivotGridCustomSummaryEventArgs) Handles XrPivotGrid_ProductividadRecetaria.CustomSummary, XrPivotGrid_ProductividadRecetariaCampana.CustomSummary

        Dim ls_nombreCampo As String
        Dim lmv_laboratorio As String
        Dim lmv_mesFiscalInicio As String
        Dim lmv_mesDataField As Integer
        Dim lmv_mes_busqueda As Integer

        Try

            ls_nombreCampo = sender.name.ToString.Substring(sender.name.ToString.Length - 2)
            ' The laboratory and the fiscal-start month name come from shared variables. They are
            ' read on every call, so a change between cells takes effect at once.
            lmv_laboratorio = vg_laboratorio_implementacion
            lmv_mesFiscalInicio = vg_periodo_fiscal_inicio


            ' There are three initial-month fields plus months 2 to 12 of two families: calcRXMes
            ' for counts and calcPartRXMes for laboratory-to-market share.
            If (e.DataField.Name.Equals("calcRXMercadoMesInicial") Or
                e.DataField.Name.Equals("calcRXLaboratorioMesInicial") Or
                e.DataField.Name.Equals("calcRXCumpMesInicial") Or
                e.DataField.Name.Equals("calcRXMes2") Or
                e.DataField.Name.Equals("calcRXMes3") Or
                e.DataField.Name.Equals("calcRXMes4") Or
                e.DataField.Name.Equals("calcRXMes5") Or
                e.DataField.Name.Equals("calcRXMes6") Or
                e.DataField.Name.Equals("calcRXMes7") Or
                e.DataField.Name.Equals("calcRXMes8") Or
                e.DataField.Name.Equals("calcRXMes9") Or
                e.DataField.Name.Equals("calcRXMes10") Or
                e.DataField.Name.Equals("calcRXMes11") Or
                e.DataField.Name.Equals("calcRXMes12") Or
                e.DataField.Name.Equals("calcPartRXMes2") Or
                e.DataField.Name.Equals("calcPartRXMes3") Or
                e.DataField.Name.Equals("calcPartRXMes4") Or
                e.DataField.Name.Equals("calcPartRXMes5") Or
                e.DataField.Name.Equals("calcPartRXMes6") Or
                e.DataField.Name.Equals("calcPartRXMes7") Or
                e.DataField.Name.Equals("calcPartRXMes8") Or
                e.DataField.Name.Equals("calcPartRXMes9") Or
                e.DataField.Name.Equals("calcPartRXMes10") Or
                e.DataField.Name.Equals("calcPartRXMes11") Or
                e.DataField.Name.Equals("calcPartRXMes12")) Then


                ' The drill-down source holds only the underlying rows that fall into the cell
                ' being summarized.
                Dim dataSource As DevExpress.XtraPivotGrid.PivotDrillDownDataSource = e.CreateDrillDownDataSource()
                Dim lmv_indice As Integer

                Dim lmv_esCalculoRXMes As Boolean = False
                Dim lmv_esCalculoPartRXMes As Boolean = False
                ' Contains cannot confuse the families: "calcPartRXMes2" does not contain
                ' "calcRXMes", and the initial-month fields match neither, so for them the month
                ' number stays 0.
                If e.DataField.Name.Contains("calcRXMes") Then
                    lmv_esCalculoRXMes = True
                    ' Stripping the prefix leaves the column number as text, which converts
                    ' implicitly to Integer, e.g. "calcRXMes11" gives 11.
                    lmv_mesDataField = Replace(e.DataField.Name, "calcRXMes", String.Empty)
                ElseIf e.DataField.Name.Contains("calcPartRXMes") Then
                    lmv_esCalculoPartRXMes = True
                    lmv_mesDataField = Replace(e.DataField.Name, "calcPartRXMes", String.Empty)
                End If
                ' For the laboratory named here, column numbers are fiscal positions. Columns 1 to
                ' 9 map to calendar months 4 to 12, and columns 10, 11 and 12 map to months 1, 2
                ' and 3. For example, calcRXMes2 searches May and calcRXMes10 searches January.
                If lmv_laboratorio.ToUpper = "GALVELIN" Then
                    If lmv_mesDataField <= 9 Then
                        lmv_mes_busqueda = lmv_mesDataField + 3
                    ElseIf lmv_mesDataField = 10 Then
                        lmv_mes_busqueda = 1
                    ElseIf lmv_mesDataField = 11 Then
                        lmv_mes_busqueda = 2
                    ElseIf lmv_mesDataField = 12 Then
                        lmv_mes_busqueda = 3
                    End If

                ElseIf lmv_laboratorio.ToUpper <> "GALVELIN" Then
                    ' For any other laboratory, the column number is the calendar month itself.
                    lmv_mes_busqueda = lmv_mesDataField
                End If


                ' Market total for the fiscal start month. It sums prescripciones_m0 and shows the
                ' result as a whole number ("n0").
                If e.DataField.Name.Equals("calcRXMercadoMesInicial") Then
                    Dim lmvn_valor_total_mercado As Decimal = 0

                    e.DataField.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
                    e.DataField.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    e.DataField.CellFormat.FormatString = "n0"


                    For lmv_indice = 0 To dataSource.RowCount - 1
                        Dim row As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = dataSource(lmv_indice)

                        Dim lanio_fecha_ord As Integer = CInt(Strings.Format(CDate(row("fecha_ord")), "yyyy"))
                        Dim lanio_fecha_corte As Integer = CInt(Strings.Format(v_fechaCorteReporte, "yyyy"))
                        Dim lmes_fecha_ord As Integer = CInt(Strings.Format(CDate(row("fecha_ord")), "MM"))
                        ' The month name comes from the "MMMM" pattern, so it is in the current
                        ' culture's language.
                        Dim lmes_letra_fecha_ord As String = Strings.Format(CDate(row("fecha_ord")), "MMMM").ToLower

                        ' The name is upper-cased before an exact comparison, so the shared
                        ' fiscal-start value must be the upper-case full month name in that
                        ' culture. Only the month is compared, so start-month rows from any year
                        ' in the drill-down are counted.
                        If lmes_letra_fecha_ord.ToUpper().Equals(lmv_mesFiscalInicio) Then
                            ' A DBNull market value counts as 0 instead of failing the conversion.
                            lmvn_valor_total_mercado += If(IsDBNull(row("prescripciones_m0")), 0, CDec(row("prescripciones_m0")))

                        End If

                    Next lmv_indice

                    e.CustomValue = lmvn_valor_total_mercado

                End If

                ' The same start-month filter as the market total, but it sums the laboratory
                ' column prescripciones_q0.
                If e.DataField.Name.Equals("calcRXLaboratorioMesInicial") Then
                    Dim lmvn_valor_total_laboratorio As Decimal = 0

                    e.DataField.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
                    e.DataField.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    e.DataField.CellFormat.FormatString = "n0"


                    For lmv_indice = 0 To dataSource.RowCount - 1
                        Dim row As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = dataSource(lmv_indice)

                        Dim lanio_fecha_ord As Integer = CInt(Strings.Format(CDate(row("fecha_ord")), "yyyy"))
                        Dim lanio_fecha_corte As Integer = CInt(Strings.Format(v_fechaCorteReporte, "yyyy"))
                        Dim lmes_fecha_ord As Integer = CInt(Strings.Format(CDate(row("fecha_ord")), "MM"))
                        Dim lmes_letra_fecha_ord As String = Strings.Format(CDate(row("fecha_ord")), "MMMM").ToLower

                        If lmes_letra_fecha_ord.ToUpper().Equals(lmv_mesFiscalInicio) Then
                            lmvn_valor_total_laboratorio += If(IsDBNull(row("prescripciones_q0")), 0, CDec(row("prescripciones_q0")))

                        End If

                    Next lmv_indice

                    e.CustomValue = lmvn_valor_total_laboratorio

                End If

                ' Compliance for the start month is the laboratory total divided by the market
                ' total, shown as a percentage with one decimal ("p1"). For example, 30 over 120
                ' gives 0.25, printed as 25.0%.
                If e.DataField.Name.Equals("calcRXCumpMesInicial") Then
                    Dim lmvn_valor_total_laboratorio As Decimal = 0
                    Dim lmvn_valor_total_mercado As Decimal = 0
                    Dim lmvn_cumplimiento As Decimal

                    e.DataField.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
                    e.DataField.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    e.DataField.CellFormat.FormatString = "p1"


                    For lmv_indice = 0 To dataSource.RowCount - 1
                        Dim row As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = dataSource(lmv_indice)

                        Dim lanio_fecha_ord As Integer = CInt(Strings.Format(CDate(row("fecha_ord")), "yyyy"))
                        Dim lanio_fecha_corte As Integer = CInt(Strings.Format(v_fechaCorteReporte, "yyyy"))
                        Dim lmes_fecha_ord As Integer = CInt(Strings.Format(CDate(row("fecha_ord")), "MM"))
                        Dim lmes_letra_fecha_ord As String = Strings.Format(CDate(row("fecha_ord")), "MMMM").ToLower

                        If lmes_letra_fecha_ord.ToUpper().Equals(lmv_mesFiscalInicio) Then
                            lmvn_valor_total_laboratorio += If(IsDBNull(row("prescripciones_q0")), 0, CDec(row("prescripciones_q0")))
                            lmvn_valor_total_mercado += If(IsDBNull(row("prescripciones_m0")), 0, CDec(row("prescripciones_m0")))

                        End If

                    Next lmv_indice

                    ' When the market total is 0, no custom value is assigned, which avoids a
                    ' division by zero.
                    If lmvn_valor_total_mercado <> 0 Then
                        lmvn_cumplimiento = lmvn_valor_total_laboratorio / lmvn_valor_total_mercado
                        e.CustomValue = lmvn_cumplimiento
                    End If

                End If

                ' Monthly count columns sum prescripciones_q0 for rows whose calendar month number
                ' equals the mapped search month.
                If lmv_esCalculoRXMes Then
                    If e.DataField.Name.Equals("calcRXMes" & lmv_mesDataField.ToString) Then
                        Dim lmvn_valor_total_prescripciones As Decimal = 0

                        e.DataField.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
                        e.DataField.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                        e.DataField.CellFormat.FormatString = "n0"

                        For lmv_indice = 0 To dataSource.RowCount - 1
                            Dim row As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = dataSource(lmv_indice)

                            Dim lanio_fecha_ord As Integer = CInt(Strings.Format(CDate(row("fecha_ord")), "yyyy"))
                            Dim lanio_fecha_corte As Integer = CInt(Strings.Format(v_fechaCorteReporte, "yyyy"))
                            Dim lmes_fecha_ord As Integer = CInt(Strings.Format(CDate(row("fecha_ord")), "MM"))

                            ' Rows are matched by month number alone; the year of fecha_ord is not
                            ' compared against the cut-off year.
                            If lmes_fecha_ord.Equals(lmv_mes_busqueda) Then
                                lmvn_valor_total_prescripciones += If(IsDBNull(row("prescripciones_q0")), 0, CDec(row("prescripciones_q0")))

                            End If

                        Next lmv_indice


                        e.CustomValue = lmvn_valor_total_prescripciones


                    End If
                ElseIf lmv_esCalculoPartRXMes Then
                    ' Monthly share columns divide the laboratory sum by the market sum for the
                    ' mapped month and format the result as a percentage.
                    If e.DataField.Name.Equals("calcPartRXMes" & lmv_mesDataField.ToString) Then
                        Dim lmvn_total_valor_laboratorio As Decimal = 0
                        Dim lmvn_total_valor_mercado As Decimal = 0
                        Dim lmvn_part As Decimal = 0

                        e.DataField.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
                        e.DataField.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                        e.DataField.CellFormat.FormatString = "p1"


                        For lmv_indice = 0 To dataSource.RowCount - 1
                            Dim row As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = dataSource(lmv_indice)

                            Dim lanio_fecha_ord As Integer = CInt(Strings.Format(CDate(row("fecha_ord")), "yyyy"))
                            Dim lanio_fecha_corte As Integer = CInt(Strings.Format(v_fechaCorteReporte, "yyyy"))
                            Dim lmes_fecha_ord As Integer = CInt(Strings.Format(CDate(row("fecha_ord")), "MM"))

                                ' Both sums take the same rows, so the ratio compares like
                                ' periods. A DBNull in either column adds 0.
                                If lmes_fecha_ord.Equals(lmv_mes_busqueda) Then
                                    lmvn_total_valor_laboratorio += If(IsDBNull(row("prescripciones_q0")), 0, CDec(row("prescripciones_q0")))
                                    lmvn_total_valor_mercado += If(IsDBNull(row("prescripciones_m0")), 0, CDec(row("prescripciones_m0")))

                                End If

                        Next lmv_indice

                        ' With no market prescriptions for the month, the cell gets no custom
                        ' value rather than a division by zero.
                        If lmvn_total_valor_mercado <> 0 Then
                            lmvn_part = lmvn_total_valor_laboratorio / lmvn_total_valor_mercado
                            e.CustomValue = lmvn_part
                        End If
                        End If

                End If
            End If

        Catch ex As Exception

            ' The alert shows the raw exception message with the error icon, and the handler then
            ' returns.
            despliegaAlertaP360(Me.Container, My.Resources.mensaje_errorEjecucionProceso, ex.Message, String.Empty, My.Resources.error_icon32)

        End Try

    End Sub

    ''' <summary>
    ''' Runs as each cell of either pivot grid is printed. It only changes appearance, never values.
    ''' </summary>
    Private Sub XrPivotGrid_ProductividadRecetaria_PrintCell(sender As Object, e As DevExpress.XtraReports.UI.PivotGrid.CustomExportCellEventArgs) Handles XrPivotGrid_ProductividadRecetaria.PrintCell, XrPivotGrid_ProductividadRecetariaCampana.PrintCell

        ' Only share columns are highlighted; count and initial-month columns are left as they
        ' are.
        If e.DataField.Name.Contains("calcPartRXMes") Then
            ' The raw ratio is compared, not the formatted text, and the comparison is strict.
            ' With a target of 0.40, a value of 0.42 turns green and 0.40 does not. A null cell
            ' value converts to 0.
            If Convert.ToDouble(e.Value) > Convert.ToDouble(v_participacionObjetivo) Then
                e.Appearance.BackColor = Color.Green
            End If
        End If
    End Sub

End Class
