Partial Public Class XtraReportProductividadRecetaria
    Inherits DevExpress.XtraReports.UI.XtraReport

    ' Prescripciones por médico y mes de los 12 meses hasta el corte, del colaborador (o de su equipo si es supervisor):
    ' las del laboratorio (presentaciones propias, T_ITEMS.COD_PRESENTACION_RX) y las del mercado.
    Private Const sqlPrescripcionesxMedico As String =
        "SELECT f.fecha_ord, YEAR(f.fecha_ord) AS anio, DATENAME(month, f.fecha_ord) AS mes, f.COD_COLAB AS codcolab, " &
        "f.cod_medico_auditoria AS cod_medico, ISNULL(m.nombre_medico, f.cod_medico_auditoria) AS medico, " &
        "SUM(CASE WHEN f.cod_presentacion IN (SELECT COD_PRESENTACION_RX FROM dbo.T_ITEMS WHERE COD_PRESENTACION_RX IS NOT NULL) THEN f.PRESCRIPCIONES ELSE 0 END) AS prescripciones_q0, " &
        "SUM(f.PRESCRIPCIONES) AS prescripciones_m0 " &
        "FROM prescr.T_FACT_AUDITRX f LEFT JOIN dbo.T_PANEL_MEDICO m ON m.cod_medico_auditoria = f.cod_medico_auditoria " &
        "WHERE f.fecha_ord >= @p_desde AND f.fecha_ord < @p_hasta " &
        "AND f.COD_COLAB IN (SELECT COD_COLAB FROM dbo.T_COLABORADOR WHERE COD_COLAB = @p_colaborador OR T_C_COD_COLAB = @p_colaborador) " &
        "GROUP BY f.fecha_ord, f.COD_COLAB, f.cod_medico_auditoria, m.nombre_medico ORDER BY f.fecha_ord"

    ''' <summary>
    ''' Read with ExecuteScalar, so only the first column of the first row counts; with no matching
    ''' row the target becomes zero further down.
    ''' </summary>
    Private Const sqlParticipacionObjetivo As String =
        "SELECT participacion_objetivo FROM prescr.T_TRAZANDO_METAS_PRESCRIPCIONES WHERE COD_COLAB = @p_colaborador AND ANIO = @p_anio"

    ' Campañas vigentes a la fecha de corte y sus médicos.
    Private Const sqlCampanasVigentes As String =
        "SELECT CODIGO_CAMPANA, NOMBRE_CAMPANA, DESCRIPCION_CAMPANA, MEDICO FROM dbo.V_MEDICOXCAMPANAS " &
        "WHERE FECHAINICIO <= @p_fechaCorte AND FECHAFINAL >= @p_fechaCorte ORDER BY CODIGO_CAMPANA"

    ''' <summary>
    ''' Registers the custom summary function that the cumplimiento line chart uses to turn grouped
    ''' rows into a ratio point.
    ''' </summary>
    Private Sub funcionRegistraseries()
        'Registro la función para el cumplimiento (participación del laboratorio en el mercado)
        Dim argumentMercado As New DevExpress.XtraCharts.SummaryFunctionArgumentDescription("Price", DevExpress.XtraCharts.ScaleType.Numerical)
        ' Array order fixes the indices: the first description arrives as functionArguments(0) and
        ' is the divisor, the second is functionArguments(1) and is the dividend.
        Dim argumentLaboratorio As New DevExpress.XtraCharts.SummaryFunctionArgumentDescription("Count", DevExpress.XtraCharts.ScaleType.Numerical)

        XrChartLinealCumplimientoRecetas.RegisterSummaryFunction("Funcion_cumplimiento", "Funcion_cumplimiento", 1, New DevExpress.XtraCharts.SummaryFunctionArgumentDescription() {argumentMercado, argumentLaboratorio}, New DevExpress.XtraCharts.SummaryFunction(AddressOf funcionCalculaCumplimiento_GraficaLineal))
    End Sub

    ''' <summary>
    ''' For one chart argument, sums the second argument over all grouped values and divides it by
    ''' the sum of the first; DBNull values add zero. Example: first-argument values 40 and 60,
    ''' second-argument values 10 and 15 give 25 / 100 = 0.25.
    ''' </summary>
    Private Function funcionCalculaCumplimiento_GraficaLineal(series As DevExpress.XtraCharts.Series, argument As Object, functionArguments As String(), values As DevExpress.XtraCharts.DataSourceValues(), colors As Object()) As DevExpress.XtraCharts.SeriesPoint()
        ' One-element array, so the chart gets exactly one point per argument.
        Dim points(0) As DevExpress.XtraCharts.SeriesPoint
        Dim suma1 As Double
        Dim suma2 As Double
        Try
            For n As Integer = 0 To values.Length - 1
                suma1 = If(IsDBNull(values(n)(functionArguments(0))), 0.0, Convert.ToDouble(values(n)(functionArguments(0)))) + suma1
                suma2 = If(IsDBNull(values(n)(functionArguments(1))), 0.0, Convert.ToDouble(values(n)(functionArguments(1)))) + suma2
            Next
            ' A zero divisor yields a point of 0 instead of a division result.
            points(0) = New DevExpress.XtraCharts.SeriesPoint(argument, If(suma1 <> 0.0, suma2 / suma1, 0.0))
        Catch ex As Exception
            ' After the message, the array is still returned, but its only element is Nothing.
            MsgBox("Excepcion en el cálculo, por favor solicite información al Administrador")
        End Try
        Return points
    End Function

    ''' <summary>
    ''' Sets anioParametro and mesParametro from the cutoff date, along with the header texts and
    ''' images. Any exception is swallowed, so the assignments after a failing one are silently
    ''' skipped.
    ''' </summary>
    Public Sub funcionSeteaTitulosDinamicosCampos(p_fechaCorteReporte As Date)
        Try
            anioParametro = p_fechaCorteReporte.Year
            ' MonthName follows the current culture, and the name is upper-cased.
            mesParametro = MonthName(p_fechaCorteReporte.Month, False).ToUpper

            Me.XrRichTextTrademarkGalteria.Text = "Powered by: Pharma360° ™ Galteria ® Derechos Intelectuales"
            Me.XrRichTextTituloReporte.Text = vg_reporte_reportes_p360
            Me.XrPictureLogoEmpresaImplementacion.Image = vg_imagen_mediana_logo_empresarial_laboratorio_implementacion
            Me.XrPictureLogoGalteria.Image = vg_imagen_mediana_logo_Galteria
            Me.XrRichText_DescripcionReporte.Text = My.Resources.recurso_reporte_ProductividadRecetaria_email_body
            ' Builds a label from the culture's month name, then " del ", then the year.
            Me.XrLabelFechaCorteReporte.Text = MonthName(p_fechaCorteReporte.Month, False) & " del " & p_fechaCorteReporte.Year.ToString
            Me.XrRichTextEtiquetasRegiones.Text = vg_etiquetaRegiones_ReportesP360
            Me.XrRichTextEtiquetasLineas.Text = vg_etiquetaLineas_ReportesP360
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads all report data on one connection, derives the share columns, builds the campaign
    ''' subset, and binds the pivot grids and charts. It reads v_fechaCorteReporte, so that field
    ''' must be set before this runs. It writes v_participacionObjetivo and v_descripcionCampana.
    ''' </summary>
    Private Sub funcionCargadatosreporte()
        Dim v_colaborador As Integer
        Try
            ' A missing value becomes an empty string through Convert.ToString, fails TryParse,
            ' and raises the business exception.
            If Not Integer.TryParse(Convert.ToString(Parameters("p_colaborador").Value), v_colaborador) Then
                Throw New BusinessP360Exception("Colaborador no válido para el reporte: " & Convert.ToString(Parameters("p_colaborador").Value))
            End If
            ' v_hasta is the first day of the month after the cutoff and is used as an exclusive
            ' bound. v_desde is 12 months earlier and inclusive. For a cutoff in month 3, the
            ' window runs from the first day of month 4 of the prior year up to, but not
            ' including, the first day of month 4. This covers twelve whole months, including days
            ' after the cutoff day.
            Dim v_hasta As Date = New Date(v_fechaCorteReporte.Year, v_fechaCorteReporte.Month, 1).AddMonths(1)
            Dim v_desde As Date = v_hasta.AddMonths(-12)

            Dim tablaPrescripciones As New DataTable("PRODUCTIVIDAD_RECETARIA")
            Dim tablaCampanas As New DataTable("CAMPANAS")
            Using p360Conn As New System.Data.SqlClient.SqlConnection(vg_connectionStringP360)
                p360Conn.Open()
                Using command As New System.Data.SqlClient.SqlCommand(sqlPrescripcionesxMedico, p360Conn)
                    command.Parameters.Add("@p_desde", SqlDbType.DateTime).Value = v_desde
                    command.Parameters.Add("@p_hasta", SqlDbType.DateTime).Value = v_hasta
                    command.Parameters.Add("@p_colaborador", SqlDbType.Int).Value = v_colaborador
                    Using adapter As New System.Data.SqlClient.SqlDataAdapter(command)
                        adapter.Fill(tablaPrescripciones)
                    End Using
                End Using
                Using command As New System.Data.SqlClient.SqlCommand(sqlParticipacionObjetivo, p360Conn)
                    command.Parameters.Add("@p_colaborador", SqlDbType.Int).Value = v_colaborador
                    command.Parameters.Add("@p_anio", SqlDbType.Int).Value = v_fechaCorteReporte.Year
                    Dim objetivo As Object = command.ExecuteScalar()
                    ' ExecuteScalar gives Nothing when there is no row and DBNull when the column
                    ' is null; both cases become 0.
                    v_participacionObjetivo = If(objetivo Is Nothing OrElse IsDBNull(objetivo), 0D, CDec(objetivo))
                End Using
                Using command As New System.Data.SqlClient.SqlCommand(sqlCampanasVigentes, p360Conn)
                    command.Parameters.Add("@p_fechaCorte", SqlDbType.DateTime).Value = v_fechaCorteReporte
                    Using adapter As New System.Data.SqlClient.SqlDataAdapter(command)
                        adapter.Fill(tablaCampanas)
                    End Using
                End Using
            End Using

            'Participación de cada fila y objetivo del colaborador
            tablaPrescripciones.Columns.Add("participacion_q0", GetType(Decimal))
            tablaPrescripciones.Columns.Add("participacion_objetivo", GetType(Decimal))
            ' participacion_q0 is q0 divided by m0 for each row, with 0 when the market total is
            ' zero. For example, q0 12 and m0 48 give 0.25. Every row carries the same objective
            ' value.
            For Each fila As DataRow In tablaPrescripciones.Rows
                Dim mercado As Decimal = If(IsDBNull(fila("prescripciones_m0")), 0D, CDec(fila("prescripciones_m0")))
                fila("participacion_q0") = If(mercado <> 0D, If(IsDBNull(fila("prescripciones_q0")), 0D, CDec(fila("prescripciones_q0"))) / mercado, 0D)
                fila("participacion_objetivo") = v_participacionObjetivo
            Next

            'Descripción de las campañas vigentes y médicos que participan en ellas
            Dim descripciones As New List(Of String)
            ' Names are trimmed and compared without regard to case, so spacing or casing
            ' differences still match.
            Dim medicosCampana As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            For Each fila As DataRow In tablaCampanas.Rows
                Dim descripcion As String = fila("NOMBRE_CAMPANA").ToString & ": " & fila("DESCRIPCION_CAMPANA").ToString
                ' The view repeats a campaign's name and description once per doctor, so
                ' duplicates are dropped while first-seen order is kept.
                If Not descripciones.Contains(descripcion) Then descripciones.Add(descripcion)
                medicosCampana.Add(fila("MEDICO").ToString.Trim)
            Next
            v_descripcionCampana = String.Join(vbCrLf, descripciones)

            ' Clone copies only the schema, including the two added columns; ImportRow then copies
            ' matching rows with their values.
            Dim tablaPrescripcionesCampana As DataTable = tablaPrescripciones.Clone()
            For Each fila As DataRow In tablaPrescripciones.Rows
                ' The query's medico column falls back to the doctor code when no panel name
                ' exists, so a row is matched on either name or code.
                If medicosCampana.Contains(fila("medico").ToString.Trim) OrElse medicosCampana.Contains(fila("cod_medico").ToString.Trim) Then
                    tablaPrescripcionesCampana.ImportRow(fila)
                End If
            Next

            'Asigno los datasources
            XrPivotGrid_ProductividadRecetaria.DataSource = tablaPrescripciones
            XrPivotGrid_ProductividadRecetariaCampana.DataSource = tablaPrescripcionesCampana
            XrChartLinealValoresRecetas.DataSource = tablaPrescripciones
            ' Both charts read the full table, not the campaign subset. The cumplimiento chart
            ' aggregates it through the registered summary function.
            XrChartLinealCumplimientoRecetas.DataSource = tablaPrescripciones

        Catch sqlex As System.Data.SqlClient.SqlException
            ' SQL errors are rethrown as the business exception, carrying the error number,
            ' message and procedure.
            Throw New BusinessP360Exception(sqlex.Number, sqlex.Message, sqlex.Procedure)
        Catch tmpexc As BusinessP360Exception
            ' A bare Throw keeps the original business exception, including the one raised for an
            ' invalid colaborador.
            Throw
        Catch ex As Exception
            ' Any other error is rethrown with the method signature appended to its message.
            Throw New Exception(ex.Message + Reflection.MethodBase.GetCurrentMethod().ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Colors are resolved by name with Color.FromName. Any exception leaves the remaining colors
    ''' unset.
    ''' </summary>
    Private Sub funcionEstableceColoresSeries()
        Try
            ' The legend swatches use the same settings as the series below them, so each swatch
            ' matches its line.
            XrRichTextColorTipoVentas.BackColor = System.Drawing.Color.FromName(vg_color_ChartAUDITS_SerieDataLaboratorio_DashboardsandReportsP360)
            XrRichTextColorTipoRotacion.BackColor = System.Drawing.Color.FromName(vg_color_ChartAUDITS_SerieDataMercado_DashboardsandReportsP360)
            XrRichTextColorTipoPresupuesto.BackColor = System.Drawing.Color.FromName(vg_color_ChartSELLINandSELLOUT_SerieCumplimiento_DashboardsandReportsP360)

            For Each serie As DevExpress.XtraCharts.Series In XrChartLinealValoresRecetas.Series
                If serie.View Is Nothing Then Continue For
                ' A series whose upper-cased name contains "MDO" gets the market color; every
                ' other series gets the laboratory color.
                serie.View.Color = System.Drawing.Color.FromName(If(serie.Name.ToUpper.Contains("MDO"), vg_color_ChartAUDITS_SerieDataMercado_DashboardsandReportsP360, vg_color_ChartAUDITS_SerieDataLaboratorio_DashboardsandReportsP360))
            Next
            For Each serie As DevExpress.XtraCharts.Series In XrChartLinealCumplimientoRecetas.Series
                ' Every series in the cumplimiento chart gets the single cumplimiento color.
                If serie.View IsNot Nothing Then serie.View.Color = System.Drawing.Color.FromName(vg_color_ChartSELLINandSELLOUT_SerieCumplimiento_DashboardsandReportsP360)
            Next
        Catch ex As Exception
        End Try
    End Sub

End Class
