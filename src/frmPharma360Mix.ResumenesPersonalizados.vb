' Computes the custom cell values of a pivot grid for calculated ratio fields: growth rates,
' market shares, an evolution index and plan compliance, each in units or in values. The pivot
' grid raises CustomSummary for cells of a data field. The handler returns at once for fields
' outside its list. Otherwise it sets the field's format and summary type, takes the drill-down
' rows behind the cell, sums two or four source columns over them and turns those sums into one
' ratio. All accumulators are locals, so no state carries from one cell to the next and the order
' in which cells are requested does not matter. Errors are caught and reported in an alert rather
' than passed back to the grid.
Imports System.Runtime.InteropServices.Marshal
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Export
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraScheduler
Imports System.Security
Imports System.Data.SqlClient
Imports System.Net.Sockets
Imports Microsoft.Win32
Imports DevExpress.Utils.Internal

Partial Public Class frmPharma360Mix
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Handles each CustomSummary request of PivotGridControlP360MIX. The value placed in
    ''' e.CustomValue is what the cell shows. A branch that finds no meaningful ratio, such as a
    ''' zero growth, a zero share or a missing plan, leaves e.CustomValue unassigned. Only one
    ''' ElseIf branch runs per call, chosen by reference identity (Is) of e.DataField against the
    ''' calculated field objects.
    ''' </summary>
    Private Sub RX_BaseGridControl_CustomSummary(sender As Object, e As DevExpress.XtraPivotGrid.PivotGridCustomSummaryEventArgs) Handles PivotGridControlP360MIX.CustomSummary

        ' CreateDrillDownDataSource returns the source records aggregated into the current cell.
        ' Every ratio below is therefore built from raw sums rather than from child ratios. For
        ' example, a total over two products with lab 50 over 100 and 150 over 100 gives 200 over
        ' 200, not the mean of the two separate ratios.
        Dim ds As DevExpress.XtraPivotGrid.PivotDrillDownDataSource = e.CreateDrillDownDataSource()
        Dim i As Integer
        ' All accumulators are Decimal locals, so each starts at 0 on every call, and the loops
        ' rely on that to sum from zero. Some names, such as sum_cump_sell_in_act or vta_crec_lab,
        ' are used by more than one branch with different source columns and meanings. This causes
        ' no interference because exactly one branch runs per call.
        Dim sum_crec_lab_act As Decimal, sum_crec_lab_ant As Decimal, crec_lab As Decimal
        Dim sum_crec_mdo_act As Decimal, sum_crec_mdo_ant As Decimal, crec_mdo As Decimal
        Dim sum_ms_lab_ant As Decimal, sum_ms_mdo_ant As Decimal, ms_ant As Decimal
        Dim sum_ms_lab_act As Decimal, sum_ms_mdo_act As Decimal, ms_act As Decimal
        Dim sum_ie_crec_mdo_act As Decimal, sum_ie_crec_mdo_ant As Decimal, ie_crec_mdo As Decimal
        Dim sum_vta_crec_lab_act As Decimal, sum_vta_crec_lab_ant As Decimal, vta_crec_lab As Decimal
        Dim sum_vta_crec_mdo_act As Decimal, sum_vta_crec_mdo_ant As Decimal, vta_crec_mdo As Decimal
        Dim sum_vta_ms_lab_ant As Decimal, sum_vta_ms_mdo_ant As Decimal, vta_ms_ant As Decimal
        Dim sum_vta_ms_lab_act As Decimal, sum_vta_ms_mdo_act As Decimal, vta_ms_act As Decimal
        Dim sum_vta_ie_crec_mdo_act As Decimal, sum_vta_ie_crec_mdo_ant As Decimal, vta_ie_crec_mdo As Decimal
        Dim sum_vta_ie_crec_lab_act As Decimal, sum_vta_ie_crec_lab_ant As Decimal, vta_ie_crec_lab As Decimal
        Dim ie_crec_lab As Decimal
        Dim sum_cump_sell_in_act As Decimal, sum_cump_sell_in_ant As Decimal, crec_cump_sell_in As Decimal
        Dim sum_cump_sell_out_act As Decimal, sum_cump_sell_out_ant As Decimal, crec_cump_sell_out As Decimal

        ' Any exception while reading, summing or dividing jumps to the Catch and leaves this cell
        ' without a custom value. One example is CDec on a DBNull cell, which raises
        ' InvalidCastException. Another is a Decimal overflow in a division by a very small sum.
        Try
            ' Every data field not in this list returns here before its format or summary type is
            ' touched, so ordinary sum fields keep their own settings. A new calculated field must
            ' be added both to this list and to a branch below. If it is missing from either, it
            ' is never computed.
            If Not (e.DataField Is Calc_fieldP360MIX_RX_CrecLab_unidades Or e.DataField Is Calc_fieldP360MIX_RX_CrecMdo_unidades Or e.DataField Is Calc_fieldP360MIX_RX_MS_ant_unidades Or
                e.DataField Is Calc_fieldP360MIX_RX_MS_act_unidades Or e.DataField Is Calc_fieldP360MIX_RX_IE_unidades Or e.DataField Is Calc_fieldP360MIX_VTA_CrecLab_valores Or
                e.DataField Is Calc_fieldP360MIX_VTA_CrecMdo_valores Or e.DataField Is Calc_fieldP360MIX_VTA_MS_ant_valores Or e.DataField Is Calc_fieldP360MIX_VTA_MS_act_valores Or
                e.DataField Is Calc_fieldP360MIX_VTA_IE_valores Or e.DataField Is Calc_fieldP360MIX_VTA_CrecLab_unidades Or e.DataField Is Calc_fieldP360MIX_VTA_CrecMdo_unidades Or
                e.DataField Is Calc_fieldP360MIX_VTA_MS_ant_unidades Or e.DataField Is Calc_fieldP360MIX_VTA_MS_act_unidades Or e.DataField Is Calc_fieldP360MIX_VTA_IE_unidades Or
                e.DataField Is Calc_fieldP360MIX_SELLIN_Cump_ant_valores Or e.DataField Is Calc_fieldP360MIX_SELLIN_Cump_act_valores Or e.DataField Is Calc_fieldP360MIX_SELLIN_crecimiento_valores Or
                e.DataField Is Calc_fieldP360MIX_SELLIN_Cump_ant_unidades Or e.DataField Is Calc_fieldP360MIX_SELLIN_Cump_act_unidades Or e.DataField Is Calc_fieldP360MIX_SELLIN_crecimiento_unidades Or
                e.DataField Is Calc_fieldP360MIX_SELLOUT_Cump_ant_valores Or e.DataField Is Calc_fieldP360MIX_SELLOUT_Cump_act_valores Or e.DataField Is Calc_fieldP360MIX_SELLOUT_crecimiento_valores Or
                e.DataField Is Calc_fieldP360MIX_SELLOUT_Cump_ant_unidades Or e.DataField Is Calc_fieldP360MIX_SELLOUT_Cump_act_unidades Or e.DataField Is Calc_fieldP360MIX_SELLOUT_crecimiento_unidades) Then Exit Sub

            ' Growth, market share and compliance fields produce fractions, for example 0.2 for
            ' +20 %. The percent format p2 multiplies by 100 and shows two decimals, so 0.2
            ' displays as 20.00 %. Every field that passes the guard gets this format except the
            ' three index fields.
            If (e.DataField Is Calc_fieldP360MIX_RX_CrecLab_unidades Or e.DataField Is Calc_fieldP360MIX_RX_CrecMdo_unidades Or e.DataField Is Calc_fieldP360MIX_RX_MS_ant_unidades Or
                e.DataField Is Calc_fieldP360MIX_RX_MS_act_unidades Or e.DataField Is Calc_fieldP360MIX_VTA_CrecLab_valores Or e.DataField Is Calc_fieldP360MIX_VTA_CrecMdo_valores Or
                e.DataField Is Calc_fieldP360MIX_VTA_MS_ant_valores Or e.DataField Is Calc_fieldP360MIX_VTA_MS_act_valores Or e.DataField Is Calc_fieldP360MIX_VTA_CrecLab_unidades Or
                e.DataField Is Calc_fieldP360MIX_VTA_CrecMdo_unidades Or e.DataField Is Calc_fieldP360MIX_VTA_MS_ant_unidades Or e.DataField Is Calc_fieldP360MIX_VTA_MS_act_unidades Or
                e.DataField Is Calc_fieldP360MIX_SELLIN_Cump_ant_valores Or e.DataField Is Calc_fieldP360MIX_SELLIN_Cump_act_valores Or e.DataField Is Calc_fieldP360MIX_SELLIN_crecimiento_valores Or
                e.DataField Is Calc_fieldP360MIX_SELLIN_Cump_ant_unidades Or e.DataField Is Calc_fieldP360MIX_SELLIN_Cump_act_unidades Or e.DataField Is Calc_fieldP360MIX_SELLIN_crecimiento_unidades Or
                e.DataField Is Calc_fieldP360MIX_SELLOUT_Cump_ant_valores Or e.DataField Is Calc_fieldP360MIX_SELLOUT_Cump_act_valores Or e.DataField Is Calc_fieldP360MIX_SELLOUT_crecimiento_valores Or
                e.DataField Is Calc_fieldP360MIX_SELLOUT_Cump_ant_unidades Or e.DataField Is Calc_fieldP360MIX_SELLOUT_Cump_act_unidades Or e.DataField Is Calc_fieldP360MIX_SELLOUT_crecimiento_unidades) Then e.DataField.CellFormat.FormatString = "p2"

            ' The index fields already hold values on a 100 scale, such as 104.76, so they use the
            ' plain number format n2 instead of percent, which would wrongly multiply them by 100
            ' again.
            If (e.DataField Is Calc_fieldP360MIX_RX_IE_unidades Or e.DataField Is Calc_fieldP360MIX_VTA_IE_valores Or e.DataField Is Calc_fieldP360MIX_VTA_IE_unidades) Then e.DataField.CellFormat.FormatString = "n2"

            ' Both settings are reapplied on every call, after the format string above is chosen.
            ' The field stays on a custom summary, and the custom format type lets the
            ' FormatString apply to the displayed value.
            e.DataField.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
            e.DataField.CellFormat.FormatType = DevExpress.Utils.FormatType.Custom

            ' Laboratory growth in RX units: sums current and prior laboratory units over all
            ' drill-down rows of the cell, then converts the pair of sums into a growth
            ' percentage.
            If e.DataField Is Calc_fieldP360MIX_RX_CrecLab_unidades Then
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_crec_lab_act = sum_crec_lab_act + CDec(dr(fieldP360MIX_RX_lab_act_unidades))
                    sum_crec_lab_ant = sum_crec_lab_ant + CDec(dr(fieldP360MIX_RX_lab_ant_unidades))

                Next i

                ' Four cases keep the division safe. Both sums zero gives 0. Current units with no
                ' prior base count as +100. Both nonzero use (act / ant - 1) * 100. The remaining
                ' case, current 0 with a prior base, is a full drop of -100. Example: act 120 and
                ' ant 100 give (1.2 - 1) * 100 = 20.
                If sum_crec_lab_act = 0 And sum_crec_lab_ant = 0 Then
                    crec_lab = 0
                ElseIf sum_crec_lab_act <> 0 And sum_crec_lab_ant = 0 Then
                    crec_lab = 100
                ElseIf sum_crec_lab_act <> 0 And sum_crec_lab_ant <> 0 Then
                    crec_lab = ((sum_crec_lab_act / sum_crec_lab_ant) - 1) * 100
                Else : crec_lab = -100
                End If
                ' The percentage is scaled back to a fraction for the p2 format and rounded to 4
                ' places, so 20 becomes 0.2 and 33.3333… becomes 0.3333. A growth of exactly 0,
                ' from equal sums or from two zero sums, leaves the cell unassigned.
                If crec_lab <> 0 Then e.CustomValue = Decimal.Round(crec_lab / 100, 4)
            ElseIf e.DataField Is Calc_fieldP360MIX_RX_CrecMdo_unidades Then
                ' Market growth in RX units follows the same four cases and the same scaling as
                ' laboratory growth, reading the market columns instead of the laboratory ones.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_crec_mdo_act = sum_crec_mdo_act + CDec(dr(fieldP360MIX_RX_mdo_act_unidades))
                    sum_crec_mdo_ant = sum_crec_mdo_ant + CDec(dr(fieldP360MIX_RX_mdo_ant_unidades))

                Next i

                ' With act 90 and ant 100 this gives (0.9 - 1) * 100 = -10, later stored as -0.1
                ' and shown as -10.00 %.
                If sum_crec_mdo_act = 0 And sum_crec_mdo_ant = 0 Then
                    crec_mdo = 0
                ElseIf sum_crec_mdo_act <> 0 And sum_crec_mdo_ant = 0 Then
                    crec_mdo = 100
                ElseIf sum_crec_mdo_act <> 0 And sum_crec_mdo_ant <> 0 Then
                    crec_mdo = ((sum_crec_mdo_act / sum_crec_mdo_ant) - 1) * 100
                Else : crec_mdo = -100
                End If
                If crec_mdo <> 0 Then e.CustomValue = Decimal.Round(crec_mdo / 100, 4)
            ElseIf e.DataField Is Calc_fieldP360MIX_RX_MS_ant_unidades Then
                ' Prior-period market share in RX units: laboratory units over market units, both
                ' summed for the prior period over the drill-down rows.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_ms_lab_ant = sum_ms_lab_ant + CDec(dr(fieldP360MIX_RX_lab_ant_unidades))
                    sum_ms_mdo_ant = sum_ms_mdo_ant + CDec(dr(fieldP360MIX_RX_mdo_ant_unidades))

                Next i

                ' Share cases: both sums zero gives 0, laboratory units with no market base count
                ' as a full share of 1, both nonzero divide, and the remaining case (market units
                ' but no laboratory units) is 0. Example: lab 30 and market 120 give 0.25, shown
                ' as 25.00 %.
                If sum_ms_mdo_ant = 0 And sum_ms_lab_ant = 0 Then
                    ms_ant = 0
                ElseIf sum_ms_lab_ant <> 0 And sum_ms_mdo_ant = 0 Then
                    ms_ant = 1
                ElseIf sum_ms_mdo_ant <> 0 And sum_ms_lab_ant <> 0 Then
                    ms_ant = sum_ms_lab_ant / sum_ms_mdo_ant
                Else : ms_ant = 0
                End If
                ' No percent rescaling is done here because the share is already a fraction. A
                ' zero share leaves the cell unassigned, the same as an empty one.
                If ms_ant <> 0 Then e.CustomValue = Decimal.Round(ms_ant, 4)
            ElseIf e.DataField Is Calc_fieldP360MIX_RX_MS_act_unidades Then
                ' Current-period share mirrors the prior-period branch, using the current
                ' laboratory and market unit columns.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_ms_lab_act = sum_ms_lab_act + CDec(dr(fieldP360MIX_RX_lab_act_unidades))
                    sum_ms_mdo_act = sum_ms_mdo_act + CDec(dr(fieldP360MIX_RX_mdo_act_unidades))

                Next i

                If sum_ms_mdo_act = 0 And sum_ms_lab_act = 0 Then
                    ms_act = 0
                ElseIf sum_ms_lab_act <> 0 And sum_ms_mdo_act = 0 Then
                    ms_act = 1
                ElseIf sum_ms_mdo_act <> 0 And sum_ms_lab_act <> 0 Then
                    ms_act = sum_ms_lab_act / sum_ms_mdo_act
                Else : ms_act = 0
                End If
                If ms_act <> 0 Then e.CustomValue = Decimal.Round(ms_act, 4)
            ElseIf e.DataField Is Calc_fieldP360MIX_RX_IE_unidades Then
                ' The RX evolution index needs both the market and the laboratory growth. The loop
                ' gathers all four sums, for both periods, in a single pass over the drill-down
                ' rows.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_ie_crec_mdo_act = sum_ie_crec_mdo_act + CDec(dr(fieldP360MIX_RX_mdo_act_unidades))
                    sum_ie_crec_mdo_ant = sum_ie_crec_mdo_ant + CDec(dr(fieldP360MIX_RX_mdo_ant_unidades))
                    sum_crec_lab_act = sum_crec_lab_act + CDec(dr(fieldP360MIX_RX_lab_act_unidades))
                    sum_crec_lab_ant = sum_crec_lab_ant + CDec(dr(fieldP360MIX_RX_lab_ant_unidades))
                Next i

                ' Market growth uses the same four cases as the growth branches. Its -100 case is
                ' the one the index formula below has to exclude.
                If sum_ie_crec_mdo_act = 0 And sum_ie_crec_mdo_ant = 0 Then
                    ie_crec_mdo = 0
                ElseIf sum_ie_crec_mdo_act <> 0 And sum_ie_crec_mdo_ant = 0 Then
                    ie_crec_mdo = 100
                ElseIf sum_ie_crec_mdo_act <> 0 And sum_ie_crec_mdo_ant <> 0 Then
                    ie_crec_mdo = ((sum_ie_crec_mdo_act / sum_ie_crec_mdo_ant) - 1) * 100
                Else : ie_crec_mdo = -100
                End If

                ' Laboratory growth is recomputed here from this loop's own sums rather than taken
                ' from the RX_CrecLab branch, which never runs in the same call.
                If sum_crec_lab_act = 0 And sum_crec_lab_ant = 0 Then
                    crec_lab = 0
                ElseIf sum_crec_lab_act <> 0 And sum_crec_lab_ant = 0 Then
                    crec_lab = 100
                ElseIf sum_crec_lab_act <> 0 And sum_crec_lab_ant <> 0 Then
                    crec_lab = ((sum_crec_lab_act / sum_crec_lab_ant) - 1) * 100
                Else : crec_lab = -100
                End If

                ' The index is 100 times the lab growth factor over the market growth factor. For
                ' example, lab +10 % and market +5 % give (110 / 105) * 100 = 104.76. If both
                ' growths are exactly 0 or the market fell by 100, the index is 0 and no value is assigned.
                If ie_crec_mdo <> -100 And (crec_lab <> 0 Or ie_crec_mdo <> 0) Then
                    ' Adding 100 turns each percentage into a growth factor on a base of 100. The
                    ' -100 guard above is what keeps the denominator 100 + ie_crec_mdo from being
                    ' zero.
                    ie_crec_lab = (((100 + crec_lab) / (100 + ie_crec_mdo)) * 100)
                Else : ie_crec_lab = 0
                End If

                ' Rounded to 10 places rather than the 4 used for fractions. The n2 format still
                ' shows only two decimals, so 104.7619047619 displays as 104.76.
                If ie_crec_lab <> 0 Then e.CustomValue = Decimal.Round(ie_crec_lab, 10)

            ElseIf e.DataField Is Calc_fieldP360MIX_VTA_CrecLab_valores Then
                ' Laboratory sales growth in values: the same four-case growth and scaling as the
                ' unit branches, summed over the VTA value columns.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_vta_crec_lab_act = sum_vta_crec_lab_act + CDec(dr(fieldP360MIX_VTA_lab_act_valores))
                    sum_vta_crec_lab_ant = sum_vta_crec_lab_ant + CDec(dr(fieldP360MIX_VTA_lab_ant_valores))

                Next i

                If sum_vta_crec_lab_act = 0 And sum_vta_crec_lab_ant = 0 Then
                    vta_crec_lab = 0
                ElseIf sum_vta_crec_lab_act <> 0 And sum_vta_crec_lab_ant = 0 Then
                    vta_crec_lab = 100
                ElseIf sum_vta_crec_lab_act <> 0 And sum_vta_crec_lab_ant <> 0 Then
                    vta_crec_lab = ((sum_vta_crec_lab_act / sum_vta_crec_lab_ant) - 1) * 100
                Else : vta_crec_lab = -100
                End If
                ' Example: act 1500 and ant 1200 give (1.25 - 1) * 100 = 25, stored as 0.25 and
                ' shown as 25.00 %. A drop to zero shows -100.00 %.
                If vta_crec_lab <> 0 Then e.CustomValue = Decimal.Round(vta_crec_lab / 100, 4)
            ElseIf e.DataField Is Calc_fieldP360MIX_VTA_CrecMdo_valores Then
                ' Market sales growth in values, with the same rules over the VTA market value
                ' columns.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_vta_crec_mdo_act = sum_vta_crec_mdo_act + CDec(dr(fieldP360MIX_VTA_mdo_act_valores))
                    sum_vta_crec_mdo_ant = sum_vta_crec_mdo_ant + CDec(dr(fieldP360MIX_VTA_mdo_ant_valores))

                Next i

                If sum_vta_crec_mdo_act = 0 And sum_vta_crec_mdo_ant = 0 Then
                    vta_crec_mdo = 0
                ElseIf sum_vta_crec_mdo_act <> 0 And sum_vta_crec_mdo_ant = 0 Then
                    vta_crec_mdo = 100
                ElseIf sum_vta_crec_mdo_act <> 0 And sum_vta_crec_mdo_ant <> 0 Then
                    vta_crec_mdo = ((sum_vta_crec_mdo_act / sum_vta_crec_mdo_ant) - 1) * 100
                Else : vta_crec_mdo = -100
                End If
                If vta_crec_mdo <> 0 Then e.CustomValue = Decimal.Round(vta_crec_mdo / 100, 4)
            ElseIf e.DataField Is Calc_fieldP360MIX_VTA_MS_ant_valores Then
                ' Prior-period share in values. It is identical to the unit share except that it
                ' reads the VTA value columns, so a lab with no market base again reports a share
                ' of 1.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_vta_ms_lab_ant = sum_vta_ms_lab_ant + CDec(dr(fieldP360MIX_VTA_lab_ant_valores))
                    sum_vta_ms_mdo_ant = sum_vta_ms_mdo_ant + CDec(dr(fieldP360MIX_VTA_mdo_ant_valores))

                Next i

                If sum_vta_ms_mdo_ant = 0 And sum_vta_ms_lab_ant = 0 Then
                    vta_ms_ant = 0
                ElseIf sum_vta_ms_lab_ant <> 0 And sum_vta_ms_mdo_ant = 0 Then
                    vta_ms_ant = 1
                ElseIf sum_vta_ms_mdo_ant <> 0 And sum_vta_ms_lab_ant <> 0 Then
                    vta_ms_ant = sum_vta_ms_lab_ant / sum_vta_ms_mdo_ant
                Else : vta_ms_ant = 0
                End If
                If vta_ms_ant <> 0 Then e.CustomValue = Decimal.Round(vta_ms_ant, 4)
            ElseIf e.DataField Is Calc_fieldP360MIX_VTA_MS_act_valores Then
                ' Current-period share in values, using the current laboratory and market value
                ' columns.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_vta_ms_lab_act = sum_vta_ms_lab_act + CDec(dr(fieldP360MIX_VTA_lab_act_valores))
                    sum_vta_ms_mdo_act = sum_vta_ms_mdo_act + CDec(dr(fieldP360MIX_VTA_mdo_act_valores))

                Next i

                If sum_vta_ms_mdo_act = 0 And sum_vta_ms_lab_act = 0 Then
                    vta_ms_act = 0
                ElseIf sum_vta_ms_lab_act <> 0 And sum_vta_ms_mdo_act = 0 Then
                    vta_ms_act = 1
                ElseIf sum_vta_ms_mdo_act <> 0 And sum_vta_ms_lab_act <> 0 Then
                    vta_ms_act = sum_vta_ms_lab_act / sum_vta_ms_mdo_act
                Else : vta_ms_act = 0
                End If
                If vta_ms_act <> 0 Then e.CustomValue = Decimal.Round(vta_ms_act, 4)
            ElseIf e.DataField Is Calc_fieldP360MIX_VTA_IE_valores Then
                ' Value-based evolution index. The four sums are gathered in one pass, as in the
                ' RX index, but over the VTA value columns.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_vta_ie_crec_mdo_act = sum_vta_ie_crec_mdo_act + CDec(dr(fieldP360MIX_VTA_mdo_act_valores))
                    sum_vta_ie_crec_mdo_ant = sum_vta_ie_crec_mdo_ant + CDec(dr(fieldP360MIX_VTA_mdo_ant_valores))
                    sum_vta_ie_crec_lab_act = sum_vta_ie_crec_lab_act + CDec(dr(fieldP360MIX_VTA_lab_act_valores))
                    sum_vta_ie_crec_lab_ant = sum_vta_ie_crec_lab_ant + CDec(dr(fieldP360MIX_VTA_lab_ant_valores))
                Next i

                If sum_vta_ie_crec_mdo_act = 0 And sum_vta_ie_crec_mdo_ant = 0 Then
                    vta_ie_crec_mdo = 0
                ElseIf sum_vta_ie_crec_mdo_act <> 0 And sum_vta_ie_crec_mdo_ant = 0 Then
                    vta_ie_crec_mdo = 100
                ElseIf sum_vta_ie_crec_mdo_act <> 0 And sum_vta_ie_crec_mdo_ant <> 0 Then
                    vta_ie_crec_mdo = ((sum_vta_ie_crec_mdo_act / sum_vta_ie_crec_mdo_ant) - 1) * 100
                Else : vta_ie_crec_mdo = -100
                End If

                ' Laboratory growth for this index is written to vta_crec_lab, the same local the
                ' sales growth branch uses. Only this branch runs in the call, so nothing else
                ' reads that value here.
                If sum_vta_ie_crec_lab_act = 0 And sum_vta_ie_crec_lab_ant = 0 Then
                    vta_crec_lab = 0
                ElseIf sum_vta_ie_crec_lab_act <> 0 And sum_vta_ie_crec_lab_ant = 0 Then
                    vta_crec_lab = 100
                ElseIf sum_vta_ie_crec_lab_act <> 0 And sum_vta_ie_crec_lab_ant <> 0 Then
                    vta_crec_lab = ((sum_vta_ie_crec_lab_act / sum_vta_ie_crec_lab_ant) - 1) * 100
                Else : vta_crec_lab = -100
                End If

                ' Same guard as the RX index: a market growth of -100 would make 100 +
                ' vta_ie_crec_mdo zero. Example: lab -20 and market +25 give (80 / 125) * 100 =
                ' 64.
                If vta_ie_crec_mdo <> -100 And (vta_crec_lab <> 0 Or vta_ie_crec_mdo <> 0) Then
                    vta_ie_crec_lab = (((100 + vta_crec_lab) / (100 + vta_ie_crec_mdo)) * 100)
                Else : vta_ie_crec_lab = 0
                End If

                ' Rounded to 10 places and displayed through n2; an index of exactly 0 leaves the
                ' cell unassigned.
                If vta_ie_crec_lab <> 0 Then e.CustomValue = Decimal.Round(vta_ie_crec_lab, 10)

            ElseIf e.DataField Is Calc_fieldP360MIX_VTA_CrecLab_unidades Then
                ' Laboratory sales growth in VTA units. It follows the same rules as the values
                ' version, reading the unit columns.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_vta_crec_lab_act = sum_vta_crec_lab_act + CDec(dr(fieldP360MIX_VTA_lab_act_unidades))
                    sum_vta_crec_lab_ant = sum_vta_crec_lab_ant + CDec(dr(fieldP360MIX_VTA_lab_ant_unidades))

                Next i

                If sum_vta_crec_lab_act = 0 And sum_vta_crec_lab_ant = 0 Then
                    vta_crec_lab = 0
                ElseIf sum_vta_crec_lab_act <> 0 And sum_vta_crec_lab_ant = 0 Then
                    vta_crec_lab = 100
                ElseIf sum_vta_crec_lab_act <> 0 And sum_vta_crec_lab_ant <> 0 Then
                    vta_crec_lab = ((sum_vta_crec_lab_act / sum_vta_crec_lab_ant) - 1) * 100
                Else : vta_crec_lab = -100
                End If
                If vta_crec_lab <> 0 Then e.CustomValue = Decimal.Round(vta_crec_lab / 100, 4)
            ElseIf e.DataField Is Calc_fieldP360MIX_VTA_CrecMdo_unidades Then
                ' Market sales growth in VTA units, same four cases and scaling.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_vta_crec_mdo_act = sum_vta_crec_mdo_act + CDec(dr(fieldP360MIX_VTA_mdo_act_unidades))
                    sum_vta_crec_mdo_ant = sum_vta_crec_mdo_ant + CDec(dr(fieldP360MIX_VTA_mdo_ant_unidades))

                Next i

                If sum_vta_crec_mdo_act = 0 And sum_vta_crec_mdo_ant = 0 Then
                    vta_crec_mdo = 0
                ElseIf sum_vta_crec_mdo_act <> 0 And sum_vta_crec_mdo_ant = 0 Then
                    vta_crec_mdo = 100
                ElseIf sum_vta_crec_mdo_act <> 0 And sum_vta_crec_mdo_ant <> 0 Then
                    vta_crec_mdo = ((sum_vta_crec_mdo_act / sum_vta_crec_mdo_ant) - 1) * 100
                Else : vta_crec_mdo = -100
                End If
                If vta_crec_mdo <> 0 Then e.CustomValue = Decimal.Round(vta_crec_mdo / 100, 4)
            ElseIf e.DataField Is Calc_fieldP360MIX_VTA_MS_ant_unidades Then
                ' Prior-period share in VTA units, with the same cases as the other share
                ' branches.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_vta_ms_lab_ant = sum_vta_ms_lab_ant + CDec(dr(fieldP360MIX_VTA_lab_ant_unidades))
                    sum_vta_ms_mdo_ant = sum_vta_ms_mdo_ant + CDec(dr(fieldP360MIX_VTA_mdo_ant_unidades))

                Next i

                If sum_vta_ms_mdo_ant = 0 And sum_vta_ms_lab_ant = 0 Then
                    vta_ms_ant = 0
                ElseIf sum_vta_ms_lab_ant <> 0 And sum_vta_ms_mdo_ant = 0 Then
                    vta_ms_ant = 1
                ElseIf sum_vta_ms_mdo_ant <> 0 And sum_vta_ms_lab_ant <> 0 Then
                    vta_ms_ant = sum_vta_ms_lab_ant / sum_vta_ms_mdo_ant
                Else : vta_ms_ant = 0
                End If
                If vta_ms_ant <> 0 Then e.CustomValue = Decimal.Round(vta_ms_ant, 4)
            ElseIf e.DataField Is Calc_fieldP360MIX_VTA_MS_act_unidades Then
                ' Current-period share in VTA units.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_vta_ms_lab_act = sum_vta_ms_lab_act + CDec(dr(fieldP360MIX_VTA_lab_act_unidades))
                    sum_vta_ms_mdo_act = sum_vta_ms_mdo_act + CDec(dr(fieldP360MIX_VTA_mdo_act_unidades))

                Next i

                If sum_vta_ms_mdo_act = 0 And sum_vta_ms_lab_act = 0 Then
                    vta_ms_act = 0
                ElseIf sum_vta_ms_lab_act <> 0 And sum_vta_ms_mdo_act = 0 Then
                    vta_ms_act = 1
                ElseIf sum_vta_ms_mdo_act <> 0 And sum_vta_ms_lab_act <> 0 Then
                    vta_ms_act = sum_vta_ms_lab_act / sum_vta_ms_mdo_act
                Else : vta_ms_act = 0
                End If
                If vta_ms_act <> 0 Then e.CustomValue = Decimal.Round(vta_ms_act, 4)
            ElseIf e.DataField Is Calc_fieldP360MIX_VTA_IE_unidades Then
                ' VTA evolution index in units, computed exactly like the values index but with
                ' unit columns. The three index branches share one formula, so a change to it must
                ' be repeated in each of them to keep the figures consistent.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_vta_ie_crec_mdo_act = sum_vta_ie_crec_mdo_act + CDec(dr(fieldP360MIX_VTA_mdo_act_unidades))
                    sum_vta_ie_crec_mdo_ant = sum_vta_ie_crec_mdo_ant + CDec(dr(fieldP360MIX_VTA_mdo_ant_unidades))
                    sum_vta_ie_crec_lab_act = sum_vta_ie_crec_lab_act + CDec(dr(fieldP360MIX_VTA_lab_act_unidades))
                    sum_vta_ie_crec_lab_ant = sum_vta_ie_crec_lab_ant + CDec(dr(fieldP360MIX_VTA_lab_ant_unidades))
                Next i

                If sum_vta_ie_crec_mdo_act = 0 And sum_vta_ie_crec_mdo_ant = 0 Then
                    vta_ie_crec_mdo = 0
                ElseIf sum_vta_ie_crec_mdo_act <> 0 And sum_vta_ie_crec_mdo_ant = 0 Then
                    vta_ie_crec_mdo = 100
                ElseIf sum_vta_ie_crec_mdo_act <> 0 And sum_vta_ie_crec_mdo_ant <> 0 Then
                    vta_ie_crec_mdo = ((sum_vta_ie_crec_mdo_act / sum_vta_ie_crec_mdo_ant) - 1) * 100
                Else : vta_ie_crec_mdo = -100
                End If

                If sum_vta_ie_crec_lab_act = 0 And sum_vta_ie_crec_lab_ant = 0 Then
                    vta_crec_lab = 0
                ElseIf sum_vta_ie_crec_lab_act <> 0 And sum_vta_ie_crec_lab_ant = 0 Then
                    vta_crec_lab = 100
                ElseIf sum_vta_ie_crec_lab_act <> 0 And sum_vta_ie_crec_lab_ant <> 0 Then
                    vta_crec_lab = ((sum_vta_ie_crec_lab_act / sum_vta_ie_crec_lab_ant) - 1) * 100
                Else : vta_crec_lab = -100
                End If

                If vta_ie_crec_mdo <> -100 And (vta_crec_lab <> 0 Or vta_ie_crec_mdo <> 0) Then
                    vta_ie_crec_lab = (((100 + vta_crec_lab) / (100 + vta_ie_crec_mdo)) * 100)
                Else : vta_ie_crec_lab = 0
                End If

                If vta_ie_crec_lab <> 0 Then e.CustomValue = Decimal.Round(vta_ie_crec_lab, 10)

            ElseIf e.DataField Is Calc_fieldP360MIX_SELLIN_Cump_ant_valores Then
                ' Prior-period sell-in compliance in values. In this branch sum_cump_sell_in_ant
                ' accumulates sales and sum_cump_sell_in_act accumulates plan, so the quotient
                ' below is sales over plan.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_cump_sell_in_ant = sum_cump_sell_in_ant + CDec(dr(fieldP360MIX_SELLIN_venta_ant_valores))
                    sum_cump_sell_in_act = sum_cump_sell_in_act + CDec(dr(fieldP360MIX_SELLIN_plan_ant_valores))
                Next i
                ' Assigned only when both sales and plan are nonzero, and not rounded. Example:
                ' sales 90 against plan 100 gives 0.9, shown as 90.00 %. With zero plan or zero
                ' sales the cell stays unassigned.
                If sum_cump_sell_in_act <> 0 And sum_cump_sell_in_ant <> 0 Then
                    e.CustomValue = sum_cump_sell_in_ant / sum_cump_sell_in_act
                Else

                End If

            ElseIf e.DataField Is Calc_fieldP360MIX_SELLIN_Cump_act_valores Then
                ' Current-period sell-in compliance, the same sales-over-plan quotient computed
                ' from the current sales and plan columns.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_cump_sell_in_ant = sum_cump_sell_in_ant + CDec(dr(fieldP360MIX_SELLIN_venta_act_valores))
                    sum_cump_sell_in_act = sum_cump_sell_in_act + CDec(dr(fieldP360MIX_SELLIN_plan_act_valores))
                Next i
                If sum_cump_sell_in_act <> 0 And sum_cump_sell_in_ant <> 0 Then
                    e.CustomValue = sum_cump_sell_in_ant / sum_cump_sell_in_act
                Else

                End If
            ElseIf e.DataField Is Calc_fieldP360MIX_SELLIN_crecimiento_valores Then
                ' Sell-in growth in values compares sales, not plan. Here _ant holds prior sales
                ' and _act holds current sales.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_cump_sell_in_ant = sum_cump_sell_in_ant + CDec(dr(fieldP360MIX_SELLIN_venta_ant_valores))
                    sum_cump_sell_in_act = sum_cump_sell_in_act + CDec(dr(fieldP360MIX_SELLIN_venta_act_valores))

                Next i

                ' Unlike the RX and VTA growth branches, the remaining case (current 0, prior
                ' nonzero) yields 0 instead of -100. A complete drop therefore leaves the cell
                ' unassigned rather than showing -100.00 %.
                If sum_cump_sell_in_ant = 0 And sum_cump_sell_in_act = 0 Then
                    crec_cump_sell_in = 0
                ElseIf sum_cump_sell_in_act <> 0 And sum_cump_sell_in_ant = 0 Then
                    crec_cump_sell_in = 100
                ElseIf sum_cump_sell_in_act <> 0 And sum_cump_sell_in_ant <> 0 Then
                    crec_cump_sell_in = ((sum_cump_sell_in_act / sum_cump_sell_in_ant) - 1) * 100
                Else : crec_cump_sell_in = 0
                End If
                ' Example: prior 200 and current 150 give (0.75 - 1) * 100 = -25, stored as -0.25.
                If crec_cump_sell_in <> 0 Then e.CustomValue = Decimal.Round(crec_cump_sell_in / 100, 4)
            ElseIf e.DataField Is Calc_fieldP360MIX_SELLIN_Cump_ant_unidades Then
                ' Prior-period sell-in compliance in units, following the same sales-over-plan
                ' rule and zero handling as the values branch.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_cump_sell_in_ant = sum_cump_sell_in_ant + CDec(dr(fieldP360MIX_SELLIN_venta_ant_unidades))
                    sum_cump_sell_in_act = sum_cump_sell_in_act + CDec(dr(fieldP360MIX_SELLIN_plan_ant_unidades))
                Next i
                If sum_cump_sell_in_act <> 0 And sum_cump_sell_in_ant <> 0 Then
                    e.CustomValue = sum_cump_sell_in_ant / sum_cump_sell_in_act
                Else

                End If

            ElseIf e.DataField Is Calc_fieldP360MIX_SELLIN_Cump_act_unidades Then
                ' Current-period sell-in compliance in units.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_cump_sell_in_ant = sum_cump_sell_in_ant + CDec(dr(fieldP360MIX_SELLIN_venta_act_unidades))
                    sum_cump_sell_in_act = sum_cump_sell_in_act + CDec(dr(fieldP360MIX_SELLIN_plan_act_unidades))
                Next i
                If sum_cump_sell_in_act <> 0 And sum_cump_sell_in_ant <> 0 Then
                    e.CustomValue = sum_cump_sell_in_ant / sum_cump_sell_in_act
                Else

                End If
            ElseIf e.DataField Is Calc_fieldP360MIX_SELLIN_crecimiento_unidades Then
                ' Sell-in growth in units, prior sales in _ant and current sales in _act.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_cump_sell_in_ant = sum_cump_sell_in_ant + CDec(dr(fieldP360MIX_SELLIN_venta_ant_unidades))
                    sum_cump_sell_in_act = sum_cump_sell_in_act + CDec(dr(fieldP360MIX_SELLIN_venta_act_unidades))

                Next i

                ' The same zero handling as the values version applies: a drop to 0 yields 0 and
                ' no value is assigned.
                If sum_cump_sell_in_ant = 0 And sum_cump_sell_in_act = 0 Then
                    crec_cump_sell_in = 0
                ElseIf sum_cump_sell_in_act <> 0 And sum_cump_sell_in_ant = 0 Then
                    crec_cump_sell_in = 100
                ElseIf sum_cump_sell_in_act <> 0 And sum_cump_sell_in_ant <> 0 Then
                    crec_cump_sell_in = ((sum_cump_sell_in_act / sum_cump_sell_in_ant) - 1) * 100
                Else : crec_cump_sell_in = 0
                End If
                If crec_cump_sell_in <> 0 Then e.CustomValue = Decimal.Round(crec_cump_sell_in / 100, 4)
            ElseIf e.DataField Is Calc_fieldP360MIX_SELLOUT_Cump_ant_valores Then
                ' Prior-period sell-out compliance in values: _ant sums sales and _act sums plan,
                ' so the quotient is sales over plan, as for sell-in.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_cump_sell_out_ant = sum_cump_sell_out_ant + CDec(dr(fieldP360MIX_SELLOUT_venta_ant_valores))
                    sum_cump_sell_out_act = sum_cump_sell_out_act + CDec(dr(fieldP360MIX_SELLOUT_plan_ant_valores))
                Next i
                If sum_cump_sell_out_act <> 0 And sum_cump_sell_out_ant <> 0 Then
                    e.CustomValue = sum_cump_sell_out_ant / sum_cump_sell_out_act
                End If
            ElseIf e.DataField Is Calc_fieldP360MIX_SELLOUT_Cump_act_valores Then
                ' In the current-period sell-out branches the roles are swapped: _act sums sales
                ' and _ant sums plan. The division is therefore written act over ant, which still
                ' gives sales over plan.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_cump_sell_out_act = sum_cump_sell_out_act + CDec(dr(fieldP360MIX_SELLOUT_venta_act_valores))
                    sum_cump_sell_out_ant = sum_cump_sell_out_ant + CDec(dr(fieldP360MIX_SELLOUT_plan_act_valores))
                Next i
                If sum_cump_sell_out_ant <> 0 And sum_cump_sell_out_act <> 0 Then
                    e.CustomValue = sum_cump_sell_out_act / sum_cump_sell_out_ant
                Else

                End If
            ElseIf e.DataField Is Calc_fieldP360MIX_SELLOUT_crecimiento_valores Then
                ' Sell-out growth in values, current sales in _act and prior sales in _ant.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_cump_sell_out_act = sum_cump_sell_out_act + CDec(dr(fieldP360MIX_SELLOUT_venta_act_valores))
                    sum_cump_sell_out_ant = sum_cump_sell_out_ant + CDec(dr(fieldP360MIX_SELLOUT_venta_ant_valores))

                Next i

                ' Same zero rule as sell-in growth: a drop to 0 gives 0, not -100, so such a cell
                ' stays unassigned.
                If sum_cump_sell_out_act = 0 And sum_cump_sell_out_ant = 0 Then
                    crec_cump_sell_out = 0
                ElseIf sum_cump_sell_out_act <> 0 And sum_cump_sell_out_ant = 0 Then
                    crec_cump_sell_out = 100
                ElseIf sum_cump_sell_out_act <> 0 And sum_cump_sell_out_ant <> 0 Then
                    crec_cump_sell_out = ((sum_cump_sell_out_act / sum_cump_sell_out_ant) - 1) * 100
                Else : crec_cump_sell_out = 0
                End If
                If crec_cump_sell_out <> 0 Then e.CustomValue = Decimal.Round(crec_cump_sell_out / 100, 4)
            ElseIf e.DataField Is Calc_fieldP360MIX_SELLOUT_Cump_ant_unidades Then
                ' Prior-period sell-out compliance in units: sales in _ant, plan in _act.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_cump_sell_out_ant = sum_cump_sell_out_ant + CDec(dr(fieldP360MIX_SELLOUT_venta_ant_unidades))
                    sum_cump_sell_out_act = sum_cump_sell_out_act + CDec(dr(fieldP360MIX_SELLOUT_plan_ant_unidades))
                Next i
                If sum_cump_sell_out_act <> 0 And sum_cump_sell_out_ant <> 0 Then
                    e.CustomValue = sum_cump_sell_out_ant / sum_cump_sell_out_act
                Else
                End If
            ElseIf e.DataField Is Calc_fieldP360MIX_SELLOUT_Cump_act_unidades Then
                ' Current-period sell-out compliance in units: sales in _act, plan in _ant,
                ' matching the current values branch.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_cump_sell_out_act = sum_cump_sell_out_act + CDec(dr(fieldP360MIX_SELLOUT_venta_act_unidades))
                    sum_cump_sell_out_ant = sum_cump_sell_out_ant + CDec(dr(fieldP360MIX_SELLOUT_plan_act_unidades))
                Next i
                If sum_cump_sell_out_ant <> 0 And sum_cump_sell_out_act <> 0 Then
                    e.CustomValue = sum_cump_sell_out_act / sum_cump_sell_out_ant
                Else
                End If
            ElseIf e.DataField Is Calc_fieldP360MIX_SELLOUT_crecimiento_unidades Then
                ' Sell-out growth in units, over the current and prior sales unit columns.
                For i = 0 To ds.RowCount - 1
                    Dim dr As DevExpress.XtraPivotGrid.PivotDrillDownDataRow = ds(i)
                    sum_cump_sell_out_act = sum_cump_sell_out_act + CDec(dr(fieldP360MIX_SELLOUT_venta_act_unidades))
                    sum_cump_sell_out_ant = sum_cump_sell_out_ant + CDec(dr(fieldP360MIX_SELLOUT_venta_ant_unidades))

                Next i

                ' Example: prior 80 and current 100 give (1.25 - 1) * 100 = 25, stored as 0.25.
                If sum_cump_sell_out_act = 0 And sum_cump_sell_out_ant = 0 Then
                    crec_cump_sell_out = 0
                ElseIf sum_cump_sell_out_act <> 0 And sum_cump_sell_out_ant = 0 Then
                    crec_cump_sell_out = 100
                ElseIf sum_cump_sell_out_act <> 0 And sum_cump_sell_out_ant <> 0 Then
                    crec_cump_sell_out = ((sum_cump_sell_out_act / sum_cump_sell_out_ant) - 1) * 100
                Else : crec_cump_sell_out = 0
                End If
                ' As in every growth branch, a growth of exactly 0 leaves the cell unassigned.
                If crec_cump_sell_out <> 0 Then e.CustomValue = Decimal.Round(crec_cump_sell_out / 100, 4)
            End If
        Catch ex As Exception
            ' The alert is owned by the form and combines a resource message with the text
            ' LeeExcepcion builds from the exception. The handler runs again for the next cell, so
            ' a fault in shared source data can raise one alert for each affected cell.
            despliegaAlertaP360(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, My.Resources.Resources.warning_icon32)
        End Try

    End Sub
End Class
