' Computes custom summary cells for six pivot grids in the report. In each grid, two calculated
' data fields show sales as a fraction of plan, each over its own pair of source columns. Every
' handler ignores other data fields and switches the field to a custom summary with percent
' formatting. It then walks the drill-down rows behind the cell, sums the two columns and divides.
' The handlers share no state beyond the report's field objects, and each one passes any exception
' to despliegaAlertaP360 instead of letting it leave the pivot event.
Imports System.ComponentModel
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPivotGrid.Export
Imports DevExpress.XtraPivotGrid.Data
Imports System.Windows.Forms

Partial Public Class XtraReport_Gerencial
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Fills the cells of the two ratio fields in the monthly direct-sales grid: calcCUMP_mesVTA
    ''' from the VENTA and PLAN columns, and calcCUMPmes_mesVTA from the VENTAMES and PLANMES
    ''' columns.
    ''' </summary>
    Private Sub XrPivotGrid_VentaDirectaMes_CustomSummary(sender As Object, e As DevExpress.XtraReports.UI.PivotGrid.PivotGridCustomSummaryEventArgs) Handles XrPivotGrid_VentaDirectaMes.CustomSummary
        Try
            ' The event is raised for every data field, so any field other than the two ratio
            ' fields keeps its normal summary.
            If Not (e.DataField Is calcCUMP_mesVTA Or e.DataField Is calcCUMPmes_mesVTA) Then
                Return
            End If

            ' The summary type and the percent format are set on the field object itself each time
            ' a cell of that field is summarised, so they also apply to that field's later cells.
            e.DataField.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
            e.DataField.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            ' With the "p" format the ratio is shown as a percentage, so a value of 0.8 appears as
            ' about 80 %.
            e.DataField.CellFormat.FormatString = "p"

            ' The drill-down source holds the underlying records that fall into this cell, so
            ' subtotal and grand-total cells are recomputed from their own rows rather than from
            ' child cells.
            Dim Data As PivotDrillDownDataSource = e.CreateDrillDownDataSource()
            Dim i As Integer
            Dim a, b As Decimal

            If e.DataField Is calcCUMP_mesVTA Then
                For i = 0 To Data.RowCount - 1
                    Dim r As PivotDrillDownDataRow = Data(i)
                    ' This is a ratio of sums, not an average of ratios. For example, rows with
                    ' sales 30 and 50 against plan 40 and 60 give 80 / 100 = 0.8, while averaging
                    ' 0.75 and 0.833 would give about 0.79.
                    a = CDec(r(fieldVENTA_mesVTA)) + a
                    b = CDec(r(fieldPLAN_mesVTA)) + b
                Next
                ' If the summed plan is zero, including when there are no drill-down rows, no
                ' custom value is assigned and the division is never attempted.
                If b <> 0 Then
                    e.CustomValue = a / b
                End If
            End If

            ' This block reuses a and b instead of separate accumulators, so both start from zero
            ' only while the previous If block has added nothing to them.
            If e.DataField Is calcCUMPmes_mesVTA Then
                For i = 0 To Data.RowCount - 1
                    Dim r As PivotDrillDownDataRow = Data(i)
                    a = CDec(r(fieldVENTAMES_mesVTA)) + a
                    b = CDec(r(fieldPLANMES_mesVTA)) + b
                Next
                If b <> 0 Then
                    e.CustomValue = a / b
                End If
            End If
        Catch ex As Exception
            ' A DBNull in a summed column makes CDec throw, which ends the loop before any value
            ' is assigned. The message is then shown through despliegaAlertaP360.
            despliegaAlertaP360(Me.Container, My.Resources.mensaje_errorEjecucionProceso, ex.Message, String.Empty, My.Resources.error_icon32)
        End Try
    End Sub

    ''' <summary>
    ''' Same ratio logic for the product direct-sales grid, using the Ytd columns for
    ''' calcCump_prodVTA and the Mes columns for calcCumpMES_prodVTA.
    ''' </summary>
    Private Sub XrPivotGrid_VentaDirectaProducto_CustomSummary(sender As Object, e As DevExpress.XtraReports.UI.PivotGrid.PivotGridCustomSummaryEventArgs) Handles XrPivotGrid_VentaDirectaProducto.CustomSummary
        Try
            If Not (e.DataField Is calcCump_prodVTA Or e.DataField Is calcCumpMES_prodVTA) Then
                Return
            End If

            e.DataField.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
            e.DataField.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            e.DataField.CellFormat.FormatString = "p"

            Dim Data As PivotDrillDownDataSource = e.CreateDrillDownDataSource()
            Dim i As Integer
            Dim a, b As Decimal

            ' The monthly ratio has its own accumulators, P and M, and is reached only through the
            ' Else. This means its sums never mix with a and b.
            Dim P, M As Decimal

            If e.DataField Is calcCump_prodVTA Then
                For i = 0 To Data.RowCount - 1
                    Dim r As PivotDrillDownDataRow = Data(i)
                    a = CDec(r(fieldVentaYtd_prodVTA)) + a
                    b = CDec(r(fieldPlanYtd_prodVTA)) + b
                Next
                If b <> 0 Then
                    e.CustomValue = a / b
                End If
            Else
                If e.DataField Is calcCumpMES_prodVTA Then
                    For i = 0 To Data.RowCount - 1
                        Dim r As PivotDrillDownDataRow = Data(i)
                        P = CDec(r(fieldVentaMes_prodVTA)) + P
                        M = CDec(r(fieldPlanMes_prodVTA)) + M
                    Next

                    If M <> 0 Then
                        e.CustomValue = P / M
                    End If
                End If
            End If

        Catch ex As Exception
            despliegaAlertaP360(Me.Container, My.Resources.mensaje_errorEjecucionProceso, ex.Message, String.Empty, My.Resources.error_icon32)
        End Try
    End Sub

    ''' <summary>
    ''' This handler takes the XtraPivotGrid event-argument type rather than the report pivot type.
    ''' It computes the two region ratios from the net sale value and plan columns, with separate
    ''' a1/b1 sums for the monthly pair.
    ''' </summary>
    Private Sub XrPivotGrid_RotacionRegion_CustomSummary(sender As Object, e As DevExpress.XtraPivotGrid.PivotGridCustomSummaryEventArgs)
        Try
            If Not (e.DataField Is calcCump_regROT Or e.DataField Is calcCump_regROT_mes) Then
                Return
            End If

            e.DataField.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
            e.DataField.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            e.DataField.CellFormat.FormatString = "p"

            Dim Data As PivotDrillDownDataSource = e.CreateDrillDownDataSource()
            Dim i As Integer
            Dim a, b, a1, b1 As Decimal

            If e.DataField Is calcCump_regROT Then
                For i = 0 To Data.RowCount - 1
                    Dim r As PivotDrillDownDataRow = Data(i)
                    a = CDec(r(fieldVALORVENTANETO_regROT)) + a 'Valor venta a fecha
                    b = CDec(r(fieldVALORPLAN_regROT)) + b
                Next
                If b <> 0 Then
                    e.CustomValue = a / b
                End If
            ElseIf e.DataField Is calcCump_regROT_mes Then
                For i = 0 To Data.RowCount - 1
                    Dim r As PivotDrillDownDataRow = Data(i)
                    a1 = CDec(r(fieldVALORVENTANETO_MES_regROT)) + a1
                    b1 = CDec(r(fieldVALORPLAN_Mes_regROT)) + b1
                Next
                ' A zero monthly plan total leaves the cell without a custom value, just as in the
                ' first branch.
                If b1 <> 0 Then
                    e.CustomValue = a1 / b1
                End If
            End If
        Catch ex As Exception
            despliegaAlertaP360(Me.Container, My.Resources.mensaje_errorEjecucionProceso, ex.Message, String.Empty, My.Resources.error_icon32)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the line grid's ratio fields with the same pattern. The guard lists the monthly
    ''' field first, but the branches below test calcCUMP_linROT first.
    ''' </summary>
    Private Sub XrPivotGrid_RotacionLinea_CustomSummary(sender As Object, e As DevExpress.XtraPivotGrid.PivotGridCustomSummaryEventArgs)
        Try
            If Not (e.DataField Is calcCUMPMES_linROT Or e.DataField Is calcCUMP_linROT) Then
                Return
            End If

            e.DataField.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
            e.DataField.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            e.DataField.CellFormat.FormatString = "p"

            Dim Data As PivotDrillDownDataSource = e.CreateDrillDownDataSource()
            Dim i As Integer
            Dim a, b, a1, b1 As Decimal

            ' Sums the VENTA and PLAN columns for calcCUMP_linROT. For example, sales 120 and plan
            ' 150 across the cell's rows give 0.8.
            If e.DataField Is calcCUMP_linROT Then
                For i = 0 To Data.RowCount - 1
                    Dim r As PivotDrillDownDataRow = Data(i)
                    a = CDec(r(fieldVENTA_linROT)) + a
                    b = CDec(r(fieldPLAN_linROT)) + b
                Next
                If b <> 0 Then
                    e.CustomValue = a / b
                End If
            ElseIf e.DataField Is calcCUMPMES_linROT Then
                For i = 0 To Data.RowCount - 1
                    Dim r As PivotDrillDownDataRow = Data(i)
                    a1 = CDec(r(fieldVENTAMES_linROT)) + a1
                    b1 = CDec(r(fieldPLANMES_linROT)) + b1
                Next
                If b1 <> 0 Then
                    e.CustomValue = a1 / b1
                End If
            End If

        Catch ex As Exception
            despliegaAlertaP360(Me.Container, My.Resources.mensaje_errorEjecucionProceso, ex.Message, String.Empty, My.Resources.error_icon32)
        End Try
    End Sub

    ''' <summary>
    ''' Monthly rotation grid: ytd columns feed calcCump_mesROT and mes columns feed
    ''' calcCumpMes_mesROT.
    ''' </summary>
    Private Sub XrPivotGrid_RotacionMes_CustomSummary(sender As Object, e As DevExpress.XtraReports.UI.PivotGrid.PivotGridCustomSummaryEventArgs) Handles XrPivotGrid_RotacionMes.CustomSummary
        Try
            If Not (e.DataField Is calcCump_mesROT Or e.DataField Is calcCumpMes_mesROT) Then
                Return
            End If

            e.DataField.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
            e.DataField.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            e.DataField.CellFormat.FormatString = "p"

            Dim Data As PivotDrillDownDataSource = e.CreateDrillDownDataSource()
            Dim i As Integer
            Dim a, b As Decimal

            If e.DataField Is calcCump_mesROT Then
                For i = 0 To Data.RowCount - 1
                    Dim r As PivotDrillDownDataRow = Data(i)
                    a = CDec(r(fieldventaytd_mesROT)) + a
                    b = CDec(r(fieldplanytd_mesROT)) + b
                Next
                If b <> 0 Then
                    e.CustomValue = a / b
                End If
            End If

            ' As in the monthly direct-sales handler, this second independent If adds onto the
            ' same a and b used by the block above.
            If e.DataField Is calcCumpMes_mesROT Then
                For i = 0 To Data.RowCount - 1
                    Dim r As PivotDrillDownDataRow = Data(i)
                    a = CDec(r(fieldventames_mesROT)) + a
                    b = CDec(r(fieldplanmes_mesROT)) + b
                Next
                If b <> 0 Then
                    e.CustomValue = a / b
                End If
            End If
        Catch ex As Exception
            despliegaAlertaP360(Me.Container, My.Resources.mensaje_errorEjecucionProceso, ex.Message, String.Empty, My.Resources.error_icon32)
        End Try
    End Sub

    ''' <summary>
    ''' Product rotation grid: Venta/Plan feed calcCUMP_prodROT and the MES/Mes columns feed
    ''' calcCUMPMES_prodROT, each with its own accumulators.
    ''' </summary>
    Private Sub XrPivotGrid_RotacionProducto_CustomSummary(sender As Object, e As DevExpress.XtraReports.UI.PivotGrid.PivotGridCustomSummaryEventArgs) Handles XrPivotGrid_RotacionProducto.CustomSummary
        Try
            If Not (e.DataField Is calcCUMP_prodROT Or e.DataField Is calcCUMPMES_prodROT) Then
                Return
            End If

            e.DataField.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Custom
            e.DataField.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            e.DataField.CellFormat.FormatString = "p"

            Dim Data As PivotDrillDownDataSource = e.CreateDrillDownDataSource()
            Dim i As Integer
            Dim a, b, a1, b1 As Decimal

            If e.DataField Is calcCUMP_prodROT Then
                For i = 0 To Data.RowCount - 1
                    Dim r As PivotDrillDownDataRow = Data(i)
                    a = CDec(r(fieldVenta_prodROT)) + a
                    b = CDec(r(fieldPlan_prodROT)) + b
                Next
                If b <> 0 Then
                    e.CustomValue = a / b
                End If
            ElseIf e.DataField Is calcCUMPMES_prodROT Then
                For i = 0 To Data.RowCount - 1
                    Dim r As PivotDrillDownDataRow = Data(i)
                    a1 = CDec(r(fieldVentaMES_prodROT)) + a1
                    b1 = CDec(r(fieldPlanMes_prodROT)) + b1
                Next
                ' Only a nonzero monthly plan sum yields a value. For example, a1 = 45 and b1 = 50
                ' give 0.9, shown as about 90 %.
                If b1 <> 0 Then
                    e.CustomValue = a1 / b1
                End If
            End If

        Catch ex As Exception
            ' Conversion or drill-down errors are reported here, and the cell keeps whatever value
            ' it had before the handler ran.
            despliegaAlertaP360(Me.Container, My.Resources.mensaje_errorEjecucionProceso, ex.Message, String.Empty, My.Resources.error_icon32)
        End Try
    End Sub

End Class
