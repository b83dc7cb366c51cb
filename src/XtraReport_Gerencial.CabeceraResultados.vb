' Computes the header indicators of the management report from two datasets, one for sell-in and
' one for sell-out, and writes them into sixteen labels. For each source it sums month-to-date and
' MAT columns for sales, plan and prior-period sales, then derives fulfilment as sales over plan
' and growth as sales over prior sales minus one. Both datasets must be filled before the method
' runs. If reading them throws, the catch block still assigns every label, so the header always
' gets text.
Imports DevExpress.XtraReports.UI

Partial Public Class XtraReport_Gerencial
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Reads only the first table of each dataset and aggregates every row in it, with no filter,
    ''' so any narrowing by region, line or date must already be applied when the dataset is filled.
    ''' </summary>
    Private Sub funcionLlenaInformacionCabeceraResultadosDashboard()
        'CALCULO DE INDICADORES 
        Dim Valor_venta_actual_mes_SellOut As Decimal
        ' The sell-out values are declared outside the Try so that the Catch block can still read
        ' them; as Decimal locals they start at zero.
        Dim Valor_cumplimiento_actual_mes_SellOut As Decimal
        Dim Valor_crecimiento_actual_mes_SellOut As Decimal
        Dim Valor_plan_actual_mes_SellOut As Decimal
        Dim Valor_venta_anterior_mes_SellOut As Decimal
        Dim Valor_venta_actual_mat_SellOut As Decimal
        Dim Valor_cumplimiento_actual_mat_SellOut As Decimal
        Dim Valor_crecimiento_actual_mat_SellOut As Decimal
        Dim Valor_plan_actual_mat_SellOut As Decimal
        Dim Valor_venta_anterior_mat_SellOut As Decimal

        Try
            'SELL-IN
            Dim Valor_venta_actual_mes As Decimal
            ' The sell-in values live only inside the Try, so the Catch block cannot read them and
            ' writes literal zeros for sell-in instead.
            Dim Valor_cumplimiento_actual_mes As Decimal
            Dim Valor_crecimiento_actual_mes As Decimal
            Dim Valor_plan_actual_mes As Decimal
            Dim Valor_venta_anterior_mes As Decimal
            Dim Valor_venta_actual_mat As Decimal
            Dim Valor_cumplimiento_actual_mat As Decimal
            Dim Valor_crecimiento_actual_mat As Decimal
            Dim Valor_plan_actual_mat As Decimal
            Dim Valor_venta_anterior_mat As Decimal

            If Not IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto_mtd)", String.Empty)) Then
                ' Compute returns DBNull when the table has no rows or the column holds only
                ' nulls, and the check maps that to zero; a missing table or column throws and
                ' lands in the Catch. Each aggregate is computed twice, once for the test and once
                ' for the value.
                Valor_venta_actual_mes = CDec(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto_mtd)", String.Empty))
            Else
                Valor_venta_actual_mes = 0
            End If

            If Not IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_plan_mtd)", String.Empty)) Then
                Valor_plan_actual_mes = CDec(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_plan_mtd)", String.Empty))
            Else
                Valor_plan_actual_mes = 0
            End If

            If Not IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto_mtd_anterior)", String.Empty)) Then
                Valor_venta_anterior_mes = CDec(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto_mtd_anterior)", String.Empty))
            Else
                Valor_venta_anterior_mes = 0
            End If

            If Valor_plan_actual_mes <> 0 Then
                ' Decimal division by zero throws, so fulfilment is computed only when plan is
                ' non-zero and otherwise stays at zero. Example: sales of 120,000 against a plan
                ' of 100,000 gives 1.2.
                Valor_cumplimiento_actual_mes = Valor_venta_actual_mes / Valor_plan_actual_mes
            End If

            If Valor_venta_anterior_mes <> 0 Then
                ' Growth is the ratio to prior-period sales minus one: 120,000 against 96,000
                ' gives 1.25 - 1 = 0.25. With no prior sales it stays zero instead of dividing by
                ' zero.
                Valor_crecimiento_actual_mes = (Valor_venta_actual_mes / Valor_venta_anterior_mes) - 1
            End If


            If Not IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto)", String.Empty)) Then
                ' The MAT block repeats the monthly pattern on the same column names without the
                ' _mtd suffix.
                Valor_venta_actual_mat = CDec(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto)", String.Empty))
            Else
                Valor_venta_actual_mat = 0
            End If

            If Not IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_plan)", String.Empty)) Then
                Valor_plan_actual_mat = CDec(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_plan)", String.Empty))
            Else
                Valor_plan_actual_mat = 0
            End If


            If Not IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto_anterior)", String.Empty)) Then
                Valor_venta_anterior_mat = CDec(oDS_SP_GetFactReporteSELLINPeriodos_MAT_xRegionxLineaxFecha.Tables(0).Compute("Sum(valor_venta_neto_anterior)", String.Empty))
            Else
                Valor_venta_anterior_mat = 0
            End If

            If Valor_plan_actual_mat <> 0 Then
                Valor_cumplimiento_actual_mat = Valor_venta_actual_mat / Valor_plan_actual_mat
            End If

            If Valor_venta_anterior_mat <> 0 Then
                Valor_crecimiento_actual_mat = (Valor_venta_actual_mat / Valor_venta_anterior_mat) - 1
            End If


            'SELL-OUT
            If Not IsDBNull(oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_venta_mtd)", String.Empty)) Then
                ' Sell-out month-to-date sales come from valor_venta_mtd, not the
                ' valor_venta_neto_mtd used for sell-in, while its MAT sales use valor_venta_neto
                ' as sell-in does.
                Valor_venta_actual_mes_SellOut = CDec(oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_venta_mtd)", String.Empty))
            Else
                Valor_venta_actual_mes_SellOut = 0
            End If

            If Not IsDBNull(oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_plan_mtd)", String.Empty)) Then
                Valor_plan_actual_mes_SellOut = CDec(oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_plan_mtd)", String.Empty))
            Else
                Valor_plan_actual_mes_SellOut = 0
            End If


            If Not IsDBNull(oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_venta_mtd_anterior)", String.Empty)) Then
                Valor_venta_anterior_mes_SellOut = CDec(oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_venta_mtd_anterior)", String.Empty))
            Else
                Valor_venta_anterior_mes_SellOut = 0
            End If

            If Valor_plan_actual_mes_SellOut <> 0 Then
                ' The same zero-plan and zero-prior guards apply to sell-out, leaving the ratio at
                ' zero when its denominator is zero.
                Valor_cumplimiento_actual_mes_SellOut = Valor_venta_actual_mes_SellOut / Valor_plan_actual_mes_SellOut
            End If

            If Valor_venta_anterior_mes_SellOut <> 0 Then
                Valor_crecimiento_actual_mes_SellOut = (Valor_venta_actual_mes_SellOut / Valor_venta_anterior_mes_SellOut) - 1
            End If

            If Not IsDBNull(oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_venta_neto)", String.Empty)) Then
                Valor_venta_actual_mat_SellOut = CDec(oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_venta_neto)", String.Empty))
            Else
                Valor_venta_actual_mat_SellOut = 0
            End If

            If Not IsDBNull(oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_plan)", String.Empty)) Then
                Valor_plan_actual_mat_SellOut = CDec(oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_plan)", String.Empty))
            Else
                Valor_plan_actual_mat_SellOut = 0
            End If


            If Not IsDBNull(oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_venta_neto_anterior)", String.Empty)) Then
                Valor_venta_anterior_mat_SellOut = CDec(oDS_SP_GetFactReporteSELLOUTPeriodos.Tables(0).Compute("Sum(valor_venta_neto_anterior)", String.Empty))
            Else
                Valor_venta_anterior_mat_SellOut = 0
            End If

            If Valor_plan_actual_mat_SellOut <> 0 Then
                ' The sell-out MAT ratios follow the monthly formulas exactly; only the summed
                ' columns differ.
                Valor_cumplimiento_actual_mat_SellOut = Valor_venta_actual_mat_SellOut / Valor_plan_actual_mat_SellOut
            End If

            If Valor_venta_anterior_mat_SellOut <> 0 Then
                Valor_crecimiento_actual_mat_SellOut = (Valor_venta_actual_mat_SellOut / Valor_venta_anterior_mat_SellOut) - 1
            End If



            'LLENANDO LOS CAMPOS REPORT

            XrLabel_venta_mes.Text = Format(Valor_venta_actual_mes, "$###,###,##0")
            ' Amounts use a custom pattern with a literal dollar sign, thousands separators and no
            ' decimals, so 1,234,567.8 prints as $1,234,568. Ratios use 0.0%, which multiplies by
            ' 100, so 1.2 prints as 120.0% and 0.25 as 25.0%.
            XrLabel_plan_mes.Text = Format(Valor_plan_actual_mes, "$###,###,##0")
            XrLabel_cump_mes.Text = Format(Valor_cumplimiento_actual_mes, "0.0%")
            XrLabel_crec_mes.Text = Format(Valor_crecimiento_actual_mes, "0.0%")

            XrLabel_venta_mat.Text = Format(Valor_venta_actual_mat, "$###,###,##0")
            XrLabel_plan_mat.Text = Format(Valor_plan_actual_mat, "$###,###,##0")
            XrLabel_cump_mat.Text = Format(Valor_cumplimiento_actual_mat, "0.0%")
            XrLabel_crec_mat.Text = Format(Valor_crecimiento_actual_mat, "0.0%")

            ' The sell-out labels mirror the sell-in layout: sales, plan, fulfilment and growth
            ' for the month, then for MAT.
            XrLabel_venta_mes_SellOut.Text = Format(Valor_venta_actual_mes_SellOut, "$###,###,##0")
            XrLabel_plan_mes_SellOut.Text = Format(Valor_plan_actual_mes_SellOut, "$###,###,##0")
            XrLabel_cump_mes_SellOut.Text = Format(Valor_cumplimiento_actual_mes_SellOut, "0.0%")
            XrLabel_crec_mes_SellOut.Text = Format(Valor_crecimiento_actual_mes_SellOut, "0.0%")

            XrLabel_venta_mat_SellOut.Text = Format(Valor_venta_actual_mat_SellOut, "$###,###,##0")
            XrLabel_plan_mat_SellOut.Text = Format(Valor_plan_actual_mat_SellOut, "$###,###,##0")
            XrLabel_cump_mat_SellOut.Text = Format(Valor_cumplimiento_actual_mat_SellOut, "0.0%")
            XrLabel_crec_mat_SellOut.Text = Format(Valor_crecimiento_actual_mat_SellOut, "0.0%")

        Catch ex As Exception

            ' The exception is neither logged nor rethrown, so the report carries on with these
            ' values. Sell-in labels get literal zeros formatted with the same patterns as the
            ' normal path.
            XrLabel_venta_mes.Text = Format(0, "$###,###,##0")
            XrLabel_plan_mes.Text = Format(0, "$###,###,##0")
            XrLabel_cump_mes.Text = Format(0, "0.0%")
            XrLabel_crec_mes.Text = Format(0, "0.0%")

            XrLabel_venta_mat.Text = Format(0, "$###,###,##0")
            XrLabel_plan_mat.Text = Format(0, "$###,###,##0")
            XrLabel_cump_mat.Text = Format(0, "0.0%")
            XrLabel_crec_mat.Text = Format(0, "0.0%")

            ' The sell-out labels reuse whatever the outer locals held when the exception
            ' occurred: values assigned before the failure are shown, and any not yet reached show
            ' as zero.
            XrLabel_venta_mes_SellOut.Text = Format(Valor_venta_actual_mes_SellOut, "$###,###,##0")
            XrLabel_plan_mes_SellOut.Text = Format(Valor_plan_actual_mes_SellOut, "$###,###,##0")
            XrLabel_cump_mes_SellOut.Text = Format(Valor_cumplimiento_actual_mes_SellOut, "0.0%")
            XrLabel_crec_mes_SellOut.Text = Format(Valor_crecimiento_actual_mes_SellOut, "0.0%")

            XrLabel_venta_mat_SellOut.Text = Format(Valor_venta_actual_mat_SellOut, "$###,###,##0")
            XrLabel_plan_mat_SellOut.Text = Format(Valor_plan_actual_mat_SellOut, "$###,###,##0")
            XrLabel_cump_mat_SellOut.Text = Format(Valor_cumplimiento_actual_mat_SellOut, "0.0%")
            XrLabel_crec_mat_SellOut.Text = Format(Valor_crecimiento_actual_mat_SellOut, "0.0%")
        End Try


    End Sub
End Class
