' Drives the layout, captions, column widths and context menu of the MIX pivot grid.
' SeteaReporte_Pharma360Mix rebuilds the grid for the analysis chosen in the radio group: it first
' sends every non-data field to the filter area, then places two or three row fields in order.
' estableceEtiquetasPeriodosCubos renames the period columns with suffixes taken from the
' comparison option. Both methods, and the caption routine, finish by calling
' estableceAjusteOptimoComponentes, which resizes only the visible fields. The popup-menu handler
' adds expression-editor and calculated-field items, with a wait form that is always closed
' afterwards.
Imports DevExpress.XtraPivotGrid

Partial Public Class frmPharma360Mix
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Metodos"
    ''' <summary>
    ''' Has no Catch block, so any exception passes up to the caller once the empty Finally has run.
    ''' </summary>
    Private Sub SeteaReporte_Pharma360Mix()

        Try

            Me.Focus()

            ' Any field that is not a data field goes to the filter area, which clears the row
            ' layout of the previous choice before the new row fields are placed.
            For Each Campo As DevExpress.XtraPivotGrid.PivotGridField In PivotGridControlP360MIX.Fields
                If Not Campo.Area = PivotArea.DataArea Then
                    Campo.Area = PivotArea.FilterArea
                End If
            Next

            'Seleccionamos los campos fila necesarios para la información a visualizar
            Select Case rgAnalisisRapidoPharmaMIX.SelectedIndex
                ' Index 0, and any index not listed here, leaves only data fields visible, because
                ' every other field was just moved to the filter area.
                Case 0 'Pantalla inicial vacia
                    'Nada
                Case 1 'Pantalla por Región
                    ' The position argument sets the nesting from outer to inner, so this choice
                    ' groups by Region, then by Linea inside it, then by Segmento.
                    fieldP360MIX_Region.SetAreaPosition(PivotArea.RowArea, 0)
                    fieldP360MIX_Linea.SetAreaPosition(PivotArea.RowArea, 1)
                    fieldP360MIX_Segmento.SetAreaPosition(PivotArea.RowArea, 2)
                Case 2 'Pantalla por Supervisor
                    fieldP360MIX_Supervisor.SetAreaPosition(PivotArea.RowArea, 0)
                    fieldP360MIX_Colaborador.SetAreaPosition(PivotArea.RowArea, 1)
                    fieldP360MIX_Segmento.SetAreaPosition(PivotArea.RowArea, 2)
                Case 3 'Pantalla Visitador-Clientes
                    fieldP360MIX_Colaborador.SetAreaPosition(PivotArea.RowArea, 0)
                    fieldP360MIX_Segmento.SetAreaPosition(PivotArea.RowArea, 1)
                    fieldP360MIX_Producto.SetAreaPosition(PivotArea.RowArea, 2)
                Case 4 'Pantalla por Línea
                    fieldP360MIX_Linea.SetAreaPosition(PivotArea.RowArea, 0)
                    fieldP360MIX_Segmento.SetAreaPosition(PivotArea.RowArea, 1)
                    fieldP360MIX_Producto.SetAreaPosition(PivotArea.RowArea, 2)
                Case 5 'Pantalla por Segmentos
                    fieldP360MIX_Segmento.SetAreaPosition(PivotArea.RowArea, 0)
                    fieldP360MIX_Producto.SetAreaPosition(PivotArea.RowArea, 1)
            End Select

            ' Runs after the row fields are placed, so the routine sees the final layout.
            Module_rutinasGlobalesPharma360.HabilitaModoCuboInformacionBI(PivotGridControlP360MIX)

            'Establecemos el mejor ajuste para mostrar la información según el contenido
            Me.estableceAjusteOptimoComponentes()

        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Captions change only for process "PHARMA360_MIX"; any other process changes nothing and runs
    ''' no best fit. A null comparison option throws on Equals, and the Catch block reports it.
    ''' </summary>
    Public Sub estableceEtiquetasPeriodosCubos(ByVal p_procesoaEjecutar As String, ByVal p_opcionComparacion As String, ByVal p_agruparCuboGerencial As Boolean)

        Try
            Dim Sufijo_OB As String = String.Empty
            Dim Sufijo_OBAnterior As String = String.Empty

            ' The comparisons are exact and case-sensitive. For "YTD", the previous-period caption
            ' becomes "[RX] Lab YTD-1" and the current one "[RX] Lab YTD". An unknown option
            ' leaves both suffixes empty, so the captions carry no period at all.
            If p_opcionComparacion.Equals("MAT") Then
                Sufijo_OB = " MAT"
                Sufijo_OBAnterior = " MAT-1"
            ElseIf p_opcionComparacion.Equals("YTD") Then
                Sufijo_OB = " YTD"
                Sufijo_OBAnterior = " YTD-1"
            ElseIf p_opcionComparacion.Equals("QTD") Then
                Sufijo_OB = " QTD"
                Sufijo_OBAnterior = " QTD-1"
            ElseIf p_opcionComparacion.Equals("TRI") Then
                Sufijo_OB = " TRI"
                Sufijo_OBAnterior = " TRI-1"
            ElseIf p_opcionComparacion.Equals("MTD") Then
                Sufijo_OB = " MTD"
                Sufijo_OBAnterior = " MTD-1"
            ElseIf p_opcionComparacion.Equals("MLY") Then
                Sufijo_OB = " MTD"
                Sufijo_OBAnterior = " MLY"
            End If

            If p_procesoaEjecutar.Equals("PHARMA360_MIX") Then

                Me.fieldP360MIX_RX_lab_ant_unidades.Caption = "[RX] Lab" & Sufijo_OBAnterior
                Me.fieldP360MIX_RX_lab_act_unidades.Caption = "[RX] Lab" & Sufijo_OB

                Me.fieldP360MIX_RX_mdo_ant_unidades.Caption = "[RX] Mdo" & Sufijo_OBAnterior
                Me.fieldP360MIX_RX_mdo_act_unidades.Caption = "[RX] Mdo" & Sufijo_OB

                ' Growth and IE columns compare both periods, so they carry only the
                ' current-period suffix.
                Me.Calc_fieldP360MIX_RX_CrecLab_unidades.Caption = "[RX] (+/-) Lab" & Sufijo_OB
                Me.Calc_fieldP360MIX_RX_CrecMdo_unidades.Caption = "[RX] (+/-) Mdo" & Sufijo_OB

                Me.Calc_fieldP360MIX_RX_MS_ant_unidades.Caption = "[RX] MS(%)" & Sufijo_OBAnterior
                Me.Calc_fieldP360MIX_RX_MS_act_unidades.Caption = "[RX] MS(%)" & Sufijo_OB

                Me.Calc_fieldP360MIX_RX_IE_unidades.Caption = "[RX] IE" & Sufijo_OB

                Me.fieldP360MIX_VTA_lab_ant_valores.Caption = "[VTA] Lab ($)" & Sufijo_OBAnterior
                Me.fieldP360MIX_VTA_lab_act_valores.Caption = "[VTA] Lab ($)" & Sufijo_OB

                Me.fieldP360MIX_VTA_mdo_ant_valores.Caption = "[VTA] Mdo ($)" & Sufijo_OBAnterior
                Me.fieldP360MIX_VTA_mdo_act_valores.Caption = "[VTA] Mdo ($)" & Sufijo_OB

                Me.Calc_fieldP360MIX_VTA_CrecLab_valores.Caption = "[VTA] (+/-) Lab ($)" & Sufijo_OB
                Me.Calc_fieldP360MIX_VTA_CrecMdo_valores.Caption = "[VTA] (+/-) Mdo ($)" & Sufijo_OB

                Me.Calc_fieldP360MIX_VTA_MS_ant_valores.Caption = "[VTA] MS(%) ($)" & Sufijo_OBAnterior
                Me.Calc_fieldP360MIX_VTA_MS_act_valores.Caption = "[VTA] MS(%) ($)" & Sufijo_OB

                Me.Calc_fieldP360MIX_VTA_IE_valores.Caption = "[VTA] IE ($)" & Sufijo_OB

                Me.fieldP360MIX_VTA_lab_ant_unidades.Caption = "[VTA] Lab (U)" & Sufijo_OBAnterior
                Me.fieldP360MIX_VTA_lab_act_unidades.Caption = "[VTA] Lab (U)" & Sufijo_OB

                Me.fieldP360MIX_VTA_mdo_ant_unidades.Caption = "[VTA] Mdo (U)" & Sufijo_OBAnterior
                Me.fieldP360MIX_VTA_mdo_act_unidades.Caption = "[VTA] Mdo (U)" & Sufijo_OB

                Me.Calc_fieldP360MIX_VTA_CrecLab_unidades.Caption = "[VTA] (+/-) Lab (U)" & Sufijo_OB
                Me.Calc_fieldP360MIX_VTA_CrecMdo_unidades.Caption = "[VTA] (+/-) Mdo (U)" & Sufijo_OB

                Me.Calc_fieldP360MIX_VTA_MS_ant_unidades.Caption = "[VTA] MS(%) (U)" & Sufijo_OBAnterior
                Me.Calc_fieldP360MIX_VTA_MS_act_unidades.Caption = "[VTA] MS(%) (U)" & Sufijo_OB

                Me.Calc_fieldP360MIX_VTA_IE_unidades.Caption = "[VTA] IE (U)" & Sufijo_OB

                Me.fieldP360MIX_SELLIN_plan_ant_valores.Caption = "[SellIn] Plan ($)" & Sufijo_OBAnterior
                Me.fieldP360MIX_SELLIN_venta_ant_valores.Caption = "[SellIn] Venta ($)" & Sufijo_OBAnterior
                Me.Calc_fieldP360MIX_SELLIN_Cump_ant_valores.Caption = "[SellIn] %Cump ($)" & Sufijo_OBAnterior

                Me.fieldP360MIX_SELLIN_plan_act_valores.Caption = "[SellIn] Plan ($)" & Sufijo_OB
                Me.fieldP360MIX_SELLIN_venta_act_valores.Caption = "[SellIn] Venta ($)" & Sufijo_OB
                Me.Calc_fieldP360MIX_SELLIN_Cump_act_valores.Caption = "[SellIn] %Cump ($)" & Sufijo_OB
                Me.Calc_fieldP360MIX_SELLIN_crecimiento_valores.Caption = "[SellIn] (+/-) ($)" & Sufijo_OB

                Me.fieldP360MIX_SELLIN_plan_ant_unidades.Caption = "[SellIn] Plan (U)" & Sufijo_OBAnterior
                Me.fieldP360MIX_SELLIN_venta_ant_unidades.Caption = "[SellIn] Venta (U)" & Sufijo_OBAnterior
                Me.Calc_fieldP360MIX_SELLIN_Cump_ant_unidades.Caption = "[SellIn] %Cump (U)" & Sufijo_OBAnterior

                Me.fieldP360MIX_SELLIN_plan_act_unidades.Caption = "[SellIn] Plan (U)" & Sufijo_OB
                Me.fieldP360MIX_SELLIN_venta_act_unidades.Caption = "[SellIn] Venta (U)" & Sufijo_OB
                Me.Calc_fieldP360MIX_SELLIN_Cump_act_unidades.Caption = "[SellIn] %Cump (U)" & Sufijo_OB
                Me.Calc_fieldP360MIX_SELLIN_crecimiento_unidades.Caption = "[SellIn] (+/-) (U)" & Sufijo_OB

                Me.fieldP360MIX_SELLOUT_plan_ant_valores.Caption = "[SellOut] Plan ($)" & Sufijo_OBAnterior
                Me.fieldP360MIX_SELLOUT_venta_ant_valores.Caption = "[SellOut] Rotación ($)" & Sufijo_OBAnterior
                Me.Calc_fieldP360MIX_SELLOUT_Cump_ant_valores.Caption = "[SellOut] %Cump ($)" & Sufijo_OBAnterior

                Me.fieldP360MIX_SELLOUT_plan_act_valores.Caption = "[SellOut] Plan ($)" & Sufijo_OB
                Me.fieldP360MIX_SELLOUT_venta_act_valores.Caption = "[SellOut] Rotación ($)" & Sufijo_OB
                Me.Calc_fieldP360MIX_SELLOUT_Cump_act_valores.Caption = "[SellOut] %Cump ($)" & Sufijo_OB
                Me.Calc_fieldP360MIX_SELLOUT_crecimiento_valores.Caption = "[SellOut] (+/-) ($)" & Sufijo_OB

                Me.fieldP360MIX_SELLOUT_plan_ant_unidades.Caption = "[SellOut] Plan (U)" & Sufijo_OBAnterior
                Me.fieldP360MIX_SELLOUT_venta_ant_unidades.Caption = "[SellOut] Rotación (U)" & Sufijo_OBAnterior
                Me.Calc_fieldP360MIX_SELLOUT_Cump_ant_unidades.Caption = "[SellOut] %Cump (U)" & Sufijo_OBAnterior

                Me.fieldP360MIX_SELLOUT_plan_act_unidades.Caption = "[SellOut] Plan (U)" & Sufijo_OB
                Me.fieldP360MIX_SELLOUT_venta_act_unidades.Caption = "[SellOut] Rotación (U)" & Sufijo_OB
                Me.Calc_fieldP360MIX_SELLOUT_Cump_act_unidades.Caption = "[SellOut] %Cump (U)" & Sufijo_OB
                Me.Calc_fieldP360MIX_SELLOUT_crecimiento_unidades.Caption = "[SellOut] (+/-) (U)" & Sufijo_OB
                ' The new captions can be longer or shorter than the old ones, so the column
                ' widths are fitted again after renaming.
                Me.estableceAjusteOptimoComponentes()

            End If
        Catch ex As Exception
            ' Errors are shown to the user rather than rethrown, so callers continue after a
            ' failed rename.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso,
                                           LeeExcepcion(ex), String.Empty, "Error")
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Fields in the filter area are skipped, because they are not drawn as columns or rows.
    ''' </summary>
    Public Sub estableceAjusteOptimoComponentes()

        Try

            For Each Campo As DevExpress.XtraPivotGrid.PivotGridField In PivotGridControlP360MIX.Fields
                If Campo.Area = PivotArea.DataArea Or
                    Campo.Area = PivotArea.RowArea Or
                    Campo.Area = PivotArea.ColumnArea Then
                    ' BestFit fits each column to its current content, so it must run after the
                    ' layout or the captions change.
                    Campo.BestFit()
                End If
            Next

        Catch ex As Exception
            If ex.Message.Contains("pivot grid updates are blocked") Then
                'Este error típico indica que el método BeginUpdate del Cubo ha sido llamado pero no se ha cerrado con el EndUpdate
                'Por el momento lo ignoramos
            Else
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso,
                               LeeExcepcion(ex), String.Empty, "Error")
            End If
        Finally
        End Try

    End Sub

#End Region

#Region "Pharma360Mix - Eventos"

    ''' <summary>
    ''' Adds items to the grid's context menu before it opens. Failures are reported to the user,
    ''' and the Finally block closes the wait form on every path.
    ''' </summary>
    Private Sub PivotGridControlP360MIX_PopupMenuShowing(ByVal sender As Object, ByVal e As DevExpress.XtraPivotGrid.PopupMenuShowingEventArgs) Handles PivotGridControlP360MIX.PopupMenuShowing

        Try

            ' Opened before any menu work; only the Finally block closes it.
            Module_rutinasGlobalesPharma360.abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            Dim pivotGridControl As DevExpress.XtraPivotGrid.PivotGridControl = PivotGridControlP360MIX

            Dim pivotGridHitInfo1 As DevExpress.XtraPivotGrid.PivotGridHitInfo = e.HitInfo

            ' The expression-editor item is offered only on the header of an unbound field; bound
            ' fields fall into the empty first case.
            If e.MenuType = PivotGridMenuType.Header AndAlso e.Field IsNot Nothing Then
                Select Case e.Field.UnboundType
                    Case DevExpress.Data.UnboundColumnType.Bound
                    Case Else
                        ' The lambda captures e.Field, so the editor opens for the field that was
                        ' right-clicked when the menu was built, even though the click comes
                        ' later.
                        Dim editorDeExpresionesItem2 As New DevExpress.Utils.Menu.DXMenuItem("Abrir Editor de Expresiones", New EventHandler(
                    Sub(sender2, e2)
                        Module_rutinasGlobalesPharma360.MostrarEditorDeExpresiones(pivotGridControl, e.Field, Me)
                    End Sub))
                        editorDeExpresionesItem2.BeginGroup = True
                        ' The cast assumes the menu is a DXSubMenuItem; if it is not, the
                        ' InvalidCastException reaches the Catch block and is reported.
                        DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items.Add(editorDeExpresionesItem2)
                End Select
            End If

            ' Both the null check and the hit test use short-circuit operators, so HitTest is
            ' never read when the hit info is Nothing.
            Dim puedeCrearCampo As Boolean = (pivotGridHitInfo1 IsNot Nothing) AndAlso ((pivotGridHitInfo1.HitTest = PivotGridHitTest.Cell) OrElse (pivotGridHitInfo1.HitTest = PivotGridHitTest.HeadersArea))

            If puedeCrearCampo Then
                ' The action works on the whole grid, not on a field, so it is offered on any cell
                ' or on the header area.
                Dim menuItemCreacionCampoCalculado As New DevExpress.Utils.Menu.DXMenuItem("Creación de campo personalizado para cubo analítico", New EventHandler(
                    Sub(sender2, e2)
                        Module_rutinasGlobalesPharma360.CrearCampoCalculado(pivotGridControl)
                    End Sub))
                ' BeginGroup draws a separator line so that the added item stands apart from the
                ' grid's built-in entries.
                menuItemCreacionCampoCalculado.BeginGroup = True
                DirectCast(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items.Add(menuItemCreacionCampoCalculado)
            End If

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso,
                                           LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' No Try block here, so an exception from the helper reaches the form's event caller.
    ''' </summary>
    Private Sub frmPharma360Mix_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        oRedimensionarP360.ResizeAllControls(Me)
    End Sub

    ''' <summary>
    ''' Runs once per load and must precede the ResizeAllControls calls that rely on the same
    ''' helper.
    ''' </summary>
    Private Sub frmPharma360Mix_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        oRedimensionarP360.FindAllControls(Me)
    End Sub

#End Region

End Class
