' Fills the header labels of a sales-results report with totals and two ratios for two periods:
' the month-to-date columns and a second set of columns without the _mtd suffix, which feed the
' MAT labels. Each total is a DataTable.Compute sum over the first table of
' oDS_SP_GetFactReporteSELLINPeriodos_xfechaTodosFiltros, so that dataset must already hold its
' table when this runs. Compliance is sales divided by plan, and growth is sales divided by prior
' sales minus one. Any exception is caught and ignored, which leaves the labels unchanged.
Imports DevExpress.XtraReports.UI

Partial Public Class XtraReport_Cyritia1
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private Sub funcionLlenaInformacionCabeceraResultadosDashboard()
        Try
            Dim vTotalVentaNeto, vTotalPlan, vPorcCumplimiento As Decimal
            Dim vTotalVentaNetoAnterior, vPorcCrecimiento As Decimal

            ' Compute returns DBNull when the table has no rows or every value in the column is
            ' null, so the sum is then taken as zero. Each column is summed twice, once for the
            ' check and once for the value.
            If Not IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_xfechaTodosFiltros.Tables(0).Compute("Sum(valor_venta_neto_mtd)", "")) Then
                vTotalVentaNeto = oDS_SP_GetFactReporteSELLINPeriodos_xfechaTodosFiltros.Tables(0).Compute("Sum(valor_venta_neto_mtd)", "")
            Else
                vTotalVentaNeto = 0
            End If
            If Not IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_xfechaTodosFiltros.Tables(0).Compute("Sum(valor_plan_mtd)", "")) Then
                vTotalPlan = oDS_SP_GetFactReporteSELLINPeriodos_xfechaTodosFiltros.Tables(0).Compute("Sum(valor_plan_mtd)", "")
            Else
                vTotalPlan = 0
            End If
            If Not IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_xfechaTodosFiltros.Tables(0).Compute("Sum(valor_venta_neto_mtd_anterior)", "")) Then
                vTotalVentaNetoAnterior = oDS_SP_GetFactReporteSELLINPeriodos_xfechaTodosFiltros.Tables(0).Compute("Sum(valor_venta_neto_mtd_anterior)", "")
            Else
                vTotalVentaNetoAnterior = 0
            End If


            ' A zero plan leaves the ratio at its Decimal default of zero, because Decimal
            ' division by zero would throw. For example, sales of 120,000 against a plan of
            ' 100,000 give 1.2.
            If vTotalPlan <> 0 Then
                vPorcCumplimiento = vTotalVentaNeto / vTotalPlan
            End If

            ' For example, sales of 90,000 against a prior 100,000 give -0.1, while 120,000 gives
            ' 0.2. A zero prior total leaves growth at zero.
            If vTotalVentaNetoAnterior <> 0 Then
                vPorcCrecimiento = (vTotalVentaNeto / vTotalVentaNetoAnterior) - 1
            End If

            ' The same three sums and two guarded ratios are repeated over the columns without the
            ' _mtd suffix.
            Dim vTotalVentaNetoMAT, vTotalPlanMAT, vPorcCumplimientoMAT As Decimal
            Dim vTotalVentaNetoAnteriorMAT, vPorcCrecimientoMAT As Decimal
            '---------------------------------------------------------------------------

            If Not IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_xfechaTodosFiltros.Tables(0).Compute("Sum(valor_venta_neto)", "")) Then
                vTotalVentaNetoMAT = oDS_SP_GetFactReporteSELLINPeriodos_xfechaTodosFiltros.Tables(0).Compute("Sum(valor_venta_neto)", "")
            Else
                vTotalVentaNetoMAT = 0
            End If
            If Not IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_xfechaTodosFiltros.Tables(0).Compute("Sum(valor_plan)", "")) Then
                vTotalPlanMAT = oDS_SP_GetFactReporteSELLINPeriodos_xfechaTodosFiltros.Tables(0).Compute("Sum(valor_plan)", "")
            Else
                vTotalPlanMAT = 0
            End If
            If Not IsDBNull(oDS_SP_GetFactReporteSELLINPeriodos_xfechaTodosFiltros.Tables(0).Compute("Sum(valor_venta_neto_anterior)", "")) Then
                vTotalVentaNetoAnteriorMAT = oDS_SP_GetFactReporteSELLINPeriodos_xfechaTodosFiltros.Tables(0).Compute("Sum(valor_venta_neto_anterior)", "")
            Else
                vTotalVentaNetoAnteriorMAT = 0
            End If

            If vTotalPlanMAT <> 0 Then
                vPorcCumplimientoMAT = vTotalVentaNetoMAT / vTotalPlanMAT
            End If

            If vTotalVentaNetoAnteriorMAT <> 0 Then
                vPorcCrecimientoMAT = (vTotalVentaNetoMAT / vTotalVentaNetoAnteriorMAT) - 1
            End If

            '-----------------------------------
            XrLabel_venta_mes.Text = Format(vTotalVentaNeto, "$###,###,##0")
            ' The currency pattern rounds to whole units, so 1234.6 gives $1,235 and zero gives $0.
            XrLabel_plan_mes.Text = Format(vTotalPlan, "$###,###,##0")
            ' The percent pattern multiplies by 100 and keeps one decimal, so 1.2 shows as 120.0%
            ' and -0.1 shows as -10.0%.
            XrLabel_cump_mes.Text = Format(vPorcCumplimiento, "0.0%")
            XrLabel_crec_mes.Text = Format(vPorcCrecimiento, "0.0%")
            '--------
            XrLabel_venta_mat.Text = Format(vTotalVentaNetoMAT, "$###,###,##0")
            XrLabel_plan_mat.Text = Format(vTotalPlanMAT, "$###,###,##0")
            XrLabel_cump_mat.Text = Format(vPorcCumplimientoMAT, "0.0%")
            XrLabel_crec_mat.Text = Format(vPorcCrecimientoMAT, "0.0%")
        Catch ex As Exception

        End Try
    End Sub
End Class
