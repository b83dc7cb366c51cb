' Event handlers for a form that let the user choose which groups of measures appear in the data
' area of the pivot grid PivotGridControlP360MIX, plus the hooks that add a header and footer when
' the grid is printed and a method that loads the grid's data. Each checkbox handler follows the
' same path: it opens a wait form with a message for its group, places that group's fields in the
' data area and shows them (or only hides them when unchecked), then calls
' estableceAjusteOptimoComponentes to refit the layout. Any exception in these handlers goes to
' despliegaAlertaP360yMessageBox with the text from LeeExcepcion instead of propagating. The Catch
' block closes the wait form before the alert, and Finally closes it again on every path.
' llenainformacion fills the typed dataset table that the grid shows, using a filter table
' supplied by the caller.
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPrinting

Partial Public Class frmPharma360Mix
    Inherits DevExpress.XtraEditors.XtraForm

#Region "controles"
    ''' <summary>
    ''' Builds the printed page header text from three segments joined by " - ": the pivot title
    ''' resource, the global vg_laboratorio_implementacion value, and String.Empty as the third
    ''' segment. It then hands the text and the print event arguments to CreaCabeceraReportePivots,
    ''' which draws the area.
    ''' </summary>
    Private Sub PrintableComponentLinkPivotGridPharma360MIX_CreateMarginalHeaderArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLinkPivotGridPharma360MIX.CreateMarginalHeaderArea
        Dim vl_titulo_pivot As String = String.Format("{0} - {1} - {2}", My.Resources.recurso_titulo_Pivot_P360, vg_laboratorio_implementacion, String.Empty)
        CreaCabeceraReportePivots(vl_titulo_pivot, e)
    End Sub
    ''' <summary>
    ''' Footer counterpart of the header handler: it uses the same three-segment format, but its
    ''' first segment is the pivot message resource, and it passes the text to
    ''' CreaPiepaginaReportePivots.
    ''' </summary>
    Private Sub PrintableComponentLinkPivotGridPharma360MIX_CreateReportFooterArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLinkPivotGridPharma360MIX.CreateReportFooterArea
        Dim vl_mensaje_pivot As String = String.Format("{0} - {1} - {2}", My.Resources.recurso_mensaje_Pivot_P360, vg_laboratorio_implementacion, String.Empty)
        CreaPiepaginaReportePivots(vl_mensaje_pivot, e)
    End Sub

    ''' <summary>
    ''' On the template user control's Load, gives it the pivot grid, a fixed display name for the
    ''' cube and the print link through its public fields, so that the control works on this form's
    ''' grid and printout. No wait form is opened here, yet both Catch and Finally call
    ''' cerrarP360WaitForm, as in the other handlers.
    ''' </summary>
    Private Sub UserControlRecuperaryGrabarPlantillaCubosInformacion_P360MIX_Load(sender As Object, e As EventArgs) Handles UserControlRecuperaryGrabarPlantillaCubosInformacion_P360MIX.Load
        Try
            UserControlRecuperaryGrabarPlantillaCubosInformacion_P360MIX.v_pivotGridCubo = PivotGridControlP360MIX
            UserControlRecuperaryGrabarPlantillaCubosInformacion_P360MIX.v_pivotGridCuboNombreNegocio = "Cubo analítico P360° - P360 MIX"
            UserControlRecuperaryGrabarPlantillaCubosInformacion_P360MIX.v_printableComponentLink = PrintableComponentLinkPivotGridPharma360MIX

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

#End Region

#Region "Mercado"
    ''' <summary>
    ''' Bound to chk_MercadoVentas_valores despite the method name. Checking it adds six market
    ''' value measures to the data area; unchecking it hides them.
    ''' </summary>
    Private Sub chk_MercadoVentas_CheckedChanged(sender As Object, e As EventArgs) Handles chk_MercadoVentas_valores.CheckedChanged
        Try
            ' The wait message is the shared resource text with a group suffix appended, for
            ' example the resource text followed by "-Mercado"; the other handlers use
            ' "-Prescripciones", "-Rotación", "-Ventas" and "-análisis rápido".
            abrirP360WaitForm(My.Resources.mensaje_armandoEstructuraAnalisisInformacion & "-Mercado")
            ' Moves focus from the checkbox to the form before the grid is rearranged.
            Me.Focus()

            If chk_MercadoVentas_valores.Checked Then
                ' Positions are set before Visible is switched on, so the fields appear in the
                ' data area in the order 100 to 105. Every group handler in this file starts from
                ' the same base index of 100, so each group's own fields keep their relative
                ' order.
                fieldP360MIX_VTA_lab_act_valores.SetAreaPosition(PivotArea.DataArea, 100)
                fieldP360MIX_VTA_mdo_act_valores.SetAreaPosition(PivotArea.DataArea, 101)
                Calc_fieldP360MIX_VTA_MS_act_valores.SetAreaPosition(PivotArea.DataArea, 102)
                Calc_fieldP360MIX_VTA_CrecLab_valores.SetAreaPosition(PivotArea.DataArea, 103)
                Calc_fieldP360MIX_VTA_CrecMdo_valores.SetAreaPosition(PivotArea.DataArea, 104)
                Calc_fieldP360MIX_VTA_IE_valores.SetAreaPosition(PivotArea.DataArea, 105)

                fieldP360MIX_VTA_lab_act_valores.Visible = True
                fieldP360MIX_VTA_mdo_act_valores.Visible = True
                Calc_fieldP360MIX_VTA_MS_act_valores.Visible = True
                Calc_fieldP360MIX_VTA_CrecLab_valores.Visible = True
                Calc_fieldP360MIX_VTA_CrecMdo_valores.Visible = True
                Calc_fieldP360MIX_VTA_IE_valores.Visible = True
            Else
                fieldP360MIX_VTA_lab_act_valores.Visible = False
                fieldP360MIX_VTA_mdo_act_valores.Visible = False
                Calc_fieldP360MIX_VTA_MS_act_valores.Visible = False
                Calc_fieldP360MIX_VTA_CrecLab_valores.Visible = False
                Calc_fieldP360MIX_VTA_CrecMdo_valores.Visible = False
                Calc_fieldP360MIX_VTA_IE_valores.Visible = False
            End If

            ' Runs on both branches, so the layout is refitted whether the measures were shown or
            ' hidden. It is skipped only when an earlier step throws.
            estableceAjusteOptimoComponentes()
        Catch ex As Exception
            ' Closes the wait form before the error alert appears. Finally then calls
            ' cerrarP360WaitForm a second time, so that call runs on both the success and the
            ' failure path.
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Unit-based twin of the market values handler: the same six-measure pattern with indexes 100
    ''' to 105, applied to the _unidades fields and driven by chk_MercadoVentas_unidades.
    ''' </summary>
    Private Sub chk_MercadoVentas_unidades_CheckedChanged(sender As Object, e As EventArgs) Handles chk_MercadoVentas_unidades.CheckedChanged
        Try
            abrirP360WaitForm(My.Resources.mensaje_armandoEstructuraAnalisisInformacion & "-Mercado")
            Me.Focus()

            ' When checked, the unit fields take the same indexes 100 to 105 that the value fields
            ' use, so the two groups are placed independently. Their final mutual order depends on
            ' which box was checked last.
            If chk_MercadoVentas_unidades.Checked Then
                fieldP360MIX_VTA_lab_act_unidades.SetAreaPosition(PivotArea.DataArea, 100)
                fieldP360MIX_VTA_mdo_act_unidades.SetAreaPosition(PivotArea.DataArea, 101)
                Calc_fieldP360MIX_VTA_MS_act_unidades.SetAreaPosition(PivotArea.DataArea, 102)
                Calc_fieldP360MIX_VTA_CrecLab_unidades.SetAreaPosition(PivotArea.DataArea, 103)
                Calc_fieldP360MIX_VTA_CrecMdo_unidades.SetAreaPosition(PivotArea.DataArea, 104)
                Calc_fieldP360MIX_VTA_IE_unidades.SetAreaPosition(PivotArea.DataArea, 105)

                fieldP360MIX_VTA_lab_act_unidades.Visible = True
                fieldP360MIX_VTA_mdo_act_unidades.Visible = True
                Calc_fieldP360MIX_VTA_MS_act_unidades.Visible = True
                Calc_fieldP360MIX_VTA_CrecLab_unidades.Visible = True
                Calc_fieldP360MIX_VTA_CrecMdo_unidades.Visible = True
                Calc_fieldP360MIX_VTA_IE_unidades.Visible = True
            Else
                fieldP360MIX_VTA_lab_act_unidades.Visible = False
                fieldP360MIX_VTA_mdo_act_unidades.Visible = False
                Calc_fieldP360MIX_VTA_MS_act_unidades.Visible = False
                Calc_fieldP360MIX_VTA_CrecLab_unidades.Visible = False
                Calc_fieldP360MIX_VTA_CrecMdo_unidades.Visible = False
                Calc_fieldP360MIX_VTA_IE_unidades.Visible = False
            End If

            estableceAjusteOptimoComponentes()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

#End Region

#Region "Prescripciones"
    ''' <summary>
    ''' The prescriptions group has one checkbox and only unit measures. Like the market groups, it
    ''' has six fields: lab, market, share, two growth figures and the IE figure.
    ''' </summary>
    Private Sub chk_Prescripciones_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Prescripciones.CheckedChanged
        Try
            abrirP360WaitForm(My.Resources.mensaje_armandoEstructuraAnalisisInformacion & "-Prescripciones")
            Me.Focus()

            ' Same order of steps as the market handlers: area positions 100 to 105 first, then
            ' Visible is set to True for the same six fields.
            If chk_Prescripciones.Checked Then
                fieldP360MIX_RX_lab_act_unidades.SetAreaPosition(PivotArea.DataArea, 100)
                fieldP360MIX_RX_mdo_act_unidades.SetAreaPosition(PivotArea.DataArea, 101)
                Calc_fieldP360MIX_RX_MS_act_unidades.SetAreaPosition(PivotArea.DataArea, 102)
                Calc_fieldP360MIX_RX_CrecLab_unidades.SetAreaPosition(PivotArea.DataArea, 103)
                Calc_fieldP360MIX_RX_CrecMdo_unidades.SetAreaPosition(PivotArea.DataArea, 104)
                Calc_fieldP360MIX_RX_IE_unidades.SetAreaPosition(PivotArea.DataArea, 105)

                fieldP360MIX_RX_lab_act_unidades.Visible = True
                fieldP360MIX_RX_mdo_act_unidades.Visible = True
                Calc_fieldP360MIX_RX_MS_act_unidades.Visible = True
                Calc_fieldP360MIX_RX_CrecLab_unidades.Visible = True
                Calc_fieldP360MIX_RX_CrecMdo_unidades.Visible = True
                Calc_fieldP360MIX_RX_IE_unidades.Visible = True
            Else
                fieldP360MIX_RX_lab_act_unidades.Visible = False
                fieldP360MIX_RX_mdo_act_unidades.Visible = False
                Calc_fieldP360MIX_RX_MS_act_unidades.Visible = False
                Calc_fieldP360MIX_RX_CrecLab_unidades.Visible = False
                Calc_fieldP360MIX_RX_CrecMdo_unidades.Visible = False
                Calc_fieldP360MIX_RX_IE_unidades.Visible = False
            End If

            estableceAjusteOptimoComponentes()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
#End Region

#Region "Rotación"

    ''' <summary>
    ''' Bound to chk_Rotacion_valores. This group holds four SELLOUT value measures (plan, sale,
    ''' fulfilment, growth) at indexes 100 to 103, not six as in the market groups.
    ''' </summary>
    Private Sub chk_Rotacion_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Rotacion_valores.CheckedChanged
        Try
            abrirP360WaitForm(My.Resources.mensaje_armandoEstructuraAnalisisInformacion & "-Rotación")
            Me.Focus()

            If chk_Rotacion_valores.Checked Then
                'SELLOUT
                fieldP360MIX_SELLOUT_plan_act_valores.SetAreaPosition(PivotArea.DataArea, 100)
                fieldP360MIX_SELLOUT_venta_act_valores.SetAreaPosition(PivotArea.DataArea, 101)
                Calc_fieldP360MIX_SELLOUT_Cump_act_valores.SetAreaPosition(PivotArea.DataArea, 102)
                Calc_fieldP360MIX_SELLOUT_crecimiento_valores.SetAreaPosition(PivotArea.DataArea, 103)

                fieldP360MIX_SELLOUT_plan_act_valores.Visible = True
                fieldP360MIX_SELLOUT_venta_act_valores.Visible = True
                Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Visible = True
                Calc_fieldP360MIX_SELLOUT_crecimiento_valores.Visible = True
            Else
                'SELLOUT
                fieldP360MIX_SELLOUT_plan_act_valores.Visible = False
                fieldP360MIX_SELLOUT_venta_act_valores.Visible = False
                Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Visible = False
                Calc_fieldP360MIX_SELLOUT_crecimiento_valores.Visible = False
            End If

            estableceAjusteOptimoComponentes()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Unit version of the rotation handler. It applies the same four-field SELLOUT pattern to the
    ''' _unidades fields.
    ''' </summary>
    Private Sub chk_Rotacion_unidades_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Rotacion_unidades.CheckedChanged
        Try
            abrirP360WaitForm(My.Resources.mensaje_armandoEstructuraAnalisisInformacion & "-Rotación")
            Me.Focus()

            If chk_Rotacion_unidades.Checked Then
                'SELLOUT
                fieldP360MIX_SELLOUT_plan_act_unidades.SetAreaPosition(PivotArea.DataArea, 100)
                fieldP360MIX_SELLOUT_venta_act_unidades.SetAreaPosition(PivotArea.DataArea, 101)
                Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.SetAreaPosition(PivotArea.DataArea, 102)
                Calc_fieldP360MIX_SELLOUT_crecimiento_unidades.SetAreaPosition(PivotArea.DataArea, 103)

                fieldP360MIX_SELLOUT_plan_act_unidades.Visible = True
                fieldP360MIX_SELLOUT_venta_act_unidades.Visible = True
                Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Visible = True
                Calc_fieldP360MIX_SELLOUT_crecimiento_unidades.Visible = True
            Else
                'SELLOUT
                fieldP360MIX_SELLOUT_plan_act_unidades.Visible = False
                fieldP360MIX_SELLOUT_venta_act_unidades.Visible = False
                Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Visible = False
                Calc_fieldP360MIX_SELLOUT_crecimiento_unidades.Visible = False
            End If

            ' The layout refit runs after the visibility change on both branches.
            estableceAjusteOptimoComponentes()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

#End Region

#Region "Ventas"

    ''' <summary>
    ''' Bound to chk_Ventas_valores. It shows or hides the four SELLIN value measures (plan, sale,
    ''' fulfilment, growth) at indexes 100 to 103, mirroring the rotation handler but for the SELLIN
    ''' fields.
    ''' </summary>
    Private Sub chk_Ventas_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Ventas_valores.CheckedChanged
        Try
            abrirP360WaitForm(My.Resources.mensaje_armandoEstructuraAnalisisInformacion & "-Ventas")
            Me.Focus()

            If chk_Ventas_valores.Checked Then
                'sellin
                fieldP360MIX_SELLIN_plan_act_valores.SetAreaPosition(PivotArea.DataArea, 100)
                fieldP360MIX_SELLIN_venta_act_valores.SetAreaPosition(PivotArea.DataArea, 101)
                Calc_fieldP360MIX_SELLIN_Cump_act_valores.SetAreaPosition(PivotArea.DataArea, 102)
                Calc_fieldP360MIX_SELLIN_crecimiento_valores.SetAreaPosition(PivotArea.DataArea, 103)

                fieldP360MIX_SELLIN_plan_act_valores.Visible = True
                fieldP360MIX_SELLIN_venta_act_valores.Visible = True
                Calc_fieldP360MIX_SELLIN_Cump_act_valores.Visible = True
                Calc_fieldP360MIX_SELLIN_crecimiento_valores.Visible = True
            Else
                'sellin
                fieldP360MIX_SELLIN_plan_act_valores.Visible = False
                fieldP360MIX_SELLIN_venta_act_valores.Visible = False
                Calc_fieldP360MIX_SELLIN_Cump_act_valores.Visible = False
                Calc_fieldP360MIX_SELLIN_crecimiento_valores.Visible = False
            End If

            estableceAjusteOptimoComponentes()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Unit version of the sales handler for the SELLIN _unidades fields. The positions are set
    ''' before Visible is switched on, just as in the value handler.
    ''' </summary>
    Private Sub chk_Ventas_unidades_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Ventas_unidades.CheckedChanged
        Try
            abrirP360WaitForm(My.Resources.mensaje_armandoEstructuraAnalisisInformacion & "-Ventas")
            Me.Focus()

            If chk_Ventas_unidades.Checked Then
                'sellin
                fieldP360MIX_SELLIN_plan_act_unidades.SetAreaPosition(PivotArea.DataArea, 100)
                fieldP360MIX_SELLIN_venta_act_unidades.SetAreaPosition(PivotArea.DataArea, 101)
                Calc_fieldP360MIX_SELLIN_Cump_act_unidades.SetAreaPosition(PivotArea.DataArea, 102)
                Calc_fieldP360MIX_SELLIN_crecimiento_unidades.SetAreaPosition(PivotArea.DataArea, 103)
                fieldP360MIX_SELLIN_plan_act_unidades.Visible = True
                fieldP360MIX_SELLIN_venta_act_unidades.Visible = True
                Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Visible = True
                Calc_fieldP360MIX_SELLIN_crecimiento_unidades.Visible = True
            Else
                'sellin
                fieldP360MIX_SELLIN_plan_act_unidades.Visible = False
                fieldP360MIX_SELLIN_venta_act_unidades.Visible = False
                Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Visible = False
                Calc_fieldP360MIX_SELLIN_crecimiento_unidades.Visible = False
            End If

            estableceAjusteOptimoComponentes()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

#End Region

#Region "análisis rápido"
    ''' <summary>
    ''' A change in the quick-analysis radio group does not toggle individual fields. It calls
    ''' SeteaReporte_Pharma360Mix to set up the report for the new selection, then refits the
    ''' layout. Unlike the checkbox handlers, it does not call Me.Focus first.
    ''' </summary>
    Private Sub rgAnalisisRapidoPharmaMIX_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgAnalisisRapidoPharmaMIX.SelectedIndexChanged
        Try
            abrirP360WaitForm(My.Resources.mensaje_armandoEstructuraAnalisisInformacion & "-análisis rápido")
            ' Layout fitting must follow this call, because estableceAjusteOptimoComponentes runs
            ' on whatever fields SeteaReporte_Pharma360Mix leaves in the grid.
            SeteaReporte_Pharma360Mix()
            estableceAjusteOptimoComponentes()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

#End Region

#Region "metodos"

    ''' <summary>
    ''' Public entry point for loading data. The caller passes a DataTable of report filters, which
    ''' the table adapter receives as the parameter of its Fill call.
    ''' </summary>
    Public Sub llenainformacion(ByVal p_tablaFiltroReportes As DataTable)
        Try
            ' Fills the SP_GetFactP360MIX table of the typed dataset DS_SP_GetFactP360MIX through
            ' its table adapter.
            Me.SP_GetFactP360MIXTableAdapter.Fill(Me.DS_SP_GetFactP360MIX.SP_GetFactP360MIX, p_tablaFiltroReportes)
        Catch ex As Exception
            ' A failed fill is reported through the alert and is not rethrown, so the caller
            ' continues with whatever the dataset table currently holds. This method neither opens
            ' nor closes a wait form; the Finally block is empty.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally

        End Try

    End Sub

#End Region

End Class
