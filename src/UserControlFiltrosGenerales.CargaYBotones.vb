' Sets up the shared filter panel and turns button clicks into the selected analysis process. On
' load it fetches the logos, fills the common trees, and gates the seven analysis buttons first by
' user permission and then by licensed module. A click on any of those buttons goes through one
' handler that maps the button to a process code and a caption. It then stores these in the shared
' v_ fields, updates the group title, enables the matching trees and shows an alert. Other
' handlers copy the current combo, radio and check selections into shared fields that other code
' reads.
Imports DevExpress.XtraEditors

Partial Public Class UserControlFiltrosGenerales
    Inherits DevExpress.XtraEditors.XtraUserControl

    ' Método auxiliar que agrega una alerta a la colección
    Public Sub AddAlert(title As String, message As String, icon As Image)
        ' Only the message is checked: a null or empty message adds nothing, while a null title or
        ' icon is still passed to the new alert.
        If Not String.IsNullOrEmpty(message) Then
            Dim alerta As New alertasPharma360(title, message, icon)
            listaAlertas.Add(alerta)
        End If
    End Sub
    Private Sub CheckedComboBoxEditTipoPlanaFiltrar_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CheckedComboBoxEditTipoPlanaFiltrar.SelectedIndexChanged
        ' Text holds the displayed text of the checked items, not a list of them.
        v_tipoPlanaConsultar = CheckedComboBoxEditTipoPlanaFiltrar.Text
    End Sub

    Private Sub btnmostrarColaboradoresHistoricos_Click(sender As Object, e As EventArgs) Handles btnmostrarColaboradoresHistoricos.Click
        V_PanelFuerzaVentasTableAdapter.Fill(DS_V_PanelFuerzaVentas.V_PanelFuerzaVentas)
    End Sub

    Private Sub RadioGroupOpcionComparacionPeriodo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroupOpcionComparacionPeriodo.SelectedIndexChanged
        Try
            ' Both the shared option and the caption come from the radio group's Text, so the
            ' caption always matches the stored value, e.g. "Comparar periodos pre-establecidos.
            ' [X]".
            v_opcionComparacion = RadioGroupOpcionComparacionPeriodo.Text
            OpcionesComparacionPeriodos.Text = "Comparar periodos pre-establecidos. " & "[" & RadioGroupOpcionComparacionPeriodo.Text & "]"
        Catch ex As Exception
        End Try

    End Sub

    Private Function infoAdicionalMensaje(v_procesoaEjecutar As String) As String
        Try
            Dim mensajeAdicional As String = Nothing
            ' Returns Nothing when grouping is off, or for the three processes whose Case is
            ' empty; concatenating Nothing in VB gives an empty string, so callers get no extra
            ' text.
            If v_agruparCuboGerencial Then
                Select Case v_procesoaEjecutar
                    Case "FACT_ROTACION"
                        mensajeAdicional = "Agrupado sin: Presentación, Población"
                    Case "FACT_VENTAS"
                        mensajeAdicional = "Agrupado sin: Presentación, Población"
                    Case "FACT_DDD"
                        mensajeAdicional = "Agrupado sin: Presentación, Población, bloque territorial"
                    Case "FACT_RX"
                        mensajeAdicional = "Agrupado sin: Presentación, Población, Médico"
                    Case "PHARMA360_MIX"
                    Case "DASHBOARDS_GERENCIALES"
                    Case "DATA_PLAN_VENTAROTACION"
                End Select
            End If

            Return mensajeAdicional
        Catch ex As Exception
            ' Any failure is rethrown with the generic process error message, keeping the original
            ' as the inner exception.
            Throw New Exception(My.Resources.mensaje_errorEjecucionProceso, ex)
        End Try

    End Function

    Private Sub CheckEdit_AgruparCubos_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit_AgruparCubos.CheckedChanged
        Try
            ' The shared flag is set before the alert, so it changes even if showing the alert
            ' fails.
            v_agruparCuboGerencial = CheckEdit_AgruparCubos.Checked
            Dim tituloAlerta As String
            Dim mensajeAlerta As String
            If v_agruparCuboGerencial Then
                tituloAlerta = "Información se aprupará"
                mensajeAlerta = "Proceso mas rápido, pero se presentará información menos detallada."
            Else
                tituloAlerta = "Información detallada"
                mensajeAlerta = "El proceso tomará mas tiempo en su ejecución, pero presentará mayor nivel de detalle."
            End If

            despliegaAlertaP360(Me.Container, tituloAlerta, mensajeAlerta, String.Empty, My.Resources.info_icon48)
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub

    Private Sub habilitaDeshabilitaOpcionesP360()
        Try
            ' Each permission is looked up by the control's Name, so renaming a button in the
            ' designer changes which permission it checks.
            btnFiltrosVentas.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnFiltrosVentas.Name)
            btnFiltrosRotacion.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnFiltrosRotacion.Name)
            btnFiltrosPlanVentasRotacion.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnFiltrosPlanVentasRotacion.Name)
            btnFiltroMercado.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnFiltroMercado.Name)
            btnFiltroRX.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnFiltroRX.Name)
            btnFiltroPharma360MIX.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnFiltroPharma360MIX.Name)
            btnFiltroDashboards.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnFiltroDashboards.Name)
        Catch ex As Exception
            ' Wraps the failure for the caller; here that is the Load handler, which shows it to
            ' the user.
            Dim mensaje As String = vbCrLf & "Error en la habilitación y deshabilitación de las opciones por empresa" & vbCrLf

            Throw New Exception(mensaje, ex)
        End Try

    End Sub

    Private Sub ConfiguraPermisosComponentesModulosAdquiridos()
        Try
            ' Runs after the permission check and can only disable, so an unlicensed module stays
            ' off even when the user has permission; reversing the two calls would let permissions
            ' re-enable it.
            If Not vg_aplica_modulo_rot Then
                btnFiltrosRotacion.Enabled = False
            End If
            If Not vg_aplica_modulo_mdo Then
                btnFiltroMercado.Enabled = False
            End If
            If Not vg_aplica_modulo_rx Then
                btnFiltroRX.Enabled = False
            End If
        Catch ex As Exception
            Dim mensaje As String = vbCrLf & "Error en la configuración de permisos componentes" & vbCrLf

            Throw New Exception(mensaje, ex)
        End Try

    End Sub

    Private Sub UserControlSliderDashboardsP360_Click(sender As Object, e As EventArgs) Handles UserControlSliderDashboardsP360.Click
        ' Stores a fixed control path, not the clicked slide, as the dashboard to query.
        v_nombreDashboardaConsultar = "UserControlSliderDashboardsP360." & "ImageSliderDashboardsP360."
    End Sub
    Private Sub UserControlFiltrosGenerales_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try


            CargaImagenLogoEnPictureEditAsync(Me.PictureEditLogoEmpresaImplementacion, vg_URL_logo_empresarial_laboratorio_implementacion)
            CargaImagenLogoEnPictureEditAsync(Me.PictureEditLogoGalteria, vg_URL_logo_empresarial_galteria)

            ' Switches every tree off first; a later button click enables only the trees for the
            ' chosen process.
            HabilitaArbolesEspecificos("TODOS LOS COMPONENTES", False)
            CargaDatosArbolesComunes()
            habilitaDeshabilitaOpcionesP360()
            ConfiguraPermisosComponentesModulosAdquiridos()
            ' Clears focus both ways so no node of these trees starts out focused.
            TreeList_FechasEjecucionesProcesos.SetFocusedNode(Nothing)
            TreeList_FechasEjecucionesProcesos.FocusedNode = Nothing

            TreeList_SegmentosCompetitivos.SetFocusedNode(Nothing)
            TreeList_SegmentosCompetitivos.FocusedNode = Nothing

            TreeList_EstructuraFuerzaVentas.SetFocusedNode(Nothing)
            TreeList_EstructuraFuerzaVentas.FocusedNode = Nothing

            TreeList_EstructuraGeograficaPoblaciones.SetFocusedNode(Nothing)
            TreeList_EstructuraGeograficaPoblaciones.FocusedNode = Nothing
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try

    End Sub

    Private Sub SplitContainerControlFiltrosPrincipal_inf_SizeChanged(sender As Object, e As EventArgs) Handles SplitContainerControl_FiltrosPrincipalInferior.SizeChanged
        Dim panelWidth As Integer = SplitContainerControl_FiltrosPrincipalInferior.Width
        ' The slider fills the width and the space below the splitter, e.g. a height of 600 with
        ' the splitter at 250 gives a slider 350 high.
        Dim panelheight As Integer = SplitContainerControl_FiltrosPrincipalInferior.Height - SplitContainerControl_FiltrosPrincipalInferior.SplitterPosition
        UserControlSliderDashboardsP360.Size = New Size(panelWidth, panelheight)
    End Sub

    Private Sub ManejarClicksDeBotones(sender As Object, e As EventArgs) _
    Handles btnFiltrosVentas.Click, btnFiltrosRotacion.Click, btnFiltrosPlanVentasRotacion.Click, btnFiltroMercado.Click, btnFiltroRX.Click, btnFiltroPharma360MIX.Click, btnFiltroDashboards.Click
        ' Only the seven listed SimpleButtons raise this handler, so the cast and the Select Case
        ' below always find a match.
        Dim boton As SimpleButton = DirectCast(sender, SimpleButton)
        Try
            abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)

            ' The default is the dashboard process with an empty caption, used only if a name
            ' matches no Case.
            Dim proceso As String = "DASHBOARDS_GERENCIALES"
            Dim descripcion As String = ""
            ' Only sales adds the last-sync date, which costs a database query.
            Dim esVenta As Boolean = False

            Select Case boton.Name
                Case NameOf(btnFiltroDashboards)
                    proceso = "DASHBOARDS_GERENCIALES"
                    descripcion = "DASHBOARDS GERENCIALES"
                Case NameOf(btnFiltrosVentas)
                    proceso = "FACT_VENTAS"
                    descripcion = "VENTAS (SELL IN)"
                    esVenta = True
                Case NameOf(btnFiltrosRotacion)
                    proceso = "FACT_ROTACION"
                    descripcion = "ROTACION (SELL OUT)"
                Case NameOf(btnFiltrosPlanVentasRotacion)
                    proceso = "DATA_PLAN_VENTAROTACION"
                    descripcion = "PRESUPUESTO DE VENTAS/ROTACION"
                Case NameOf(btnFiltroMercado)
                    proceso = "FACT_DDD"
                    descripcion = "MERCADO DE VENTAS"
                Case NameOf(btnFiltroRX)
                    proceso = "FACT_RX"
                    descripcion = "PRESCRIPCIONES"
                Case NameOf(btnFiltroPharma360MIX)
                    proceso = "PHARMA360_MIX"
                    descripcion = "PHARMA360 MIX"
            End Select

            ConfigurarFiltroAnalitico(proceso, descripcion, esVenta)

        Catch ex As Exception
            ' The wait form is closed before the error box so the box is not hidden behind it;
            ' Finally then closes it on every path.
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub ConfigurarFiltroAnalitico(proceso As String, descripcion As String, Optional esVenta As Boolean = False)
        ' These shared fields are the selection that the enabled trees and later processing read.
        v_procesoaEjecutar = proceso
        v_procesoaEjecutarInfo = descripcion

        ' With grouping on, FACT_VENTAS gives "FACT_VENTAS Agrupado sin: Presentación,
        ' Población(Última sincronización: …)", with no space before the date part.
        Dim infoExtra As String = If(esVenta, ObtenerDetalleFechaVenta(), "")

        v_informacionSeleccionada = proceso & " " & infoAdicionalMensaje(proceso) & infoExtra

        GroupControlBotonesAnaliticos.Text = "Cubos de Información y Dashboards P360°" & "         --->[" & descripcion & " " & v_informacionSeleccionada & "]"

        ' Enables the trees that apply to this process.
        HabilitaArbolesEspecificos(proceso, True)

        ' Passes the process icon, which is Nothing for an unknown code.
        despliegaAlertaP360CuboSeleccionado(Me.Container, descripcion, v_informacionSeleccionada, RecursoEspecifico(proceso))
    End Sub

    Private Function ObtenerDetalleFechaVenta() As String
        Dim detalle As String = String.Empty
        ' MAX on an empty table still returns one row holding NULL, so the DBNull check below
        ' covers the no-data case.
        Dim sqlQuery As String = "SELECT MAX(fechaTransaccion) AS ultimaActualizacion FROM dbo.T_VENTASREAL"

        ' A null result, no rows, or a NULL maximum all leave the detail empty, so no date text is
        ' added.
        Dim resultado = ObtieneDatosComoDataSource(sqlQuery)
        If resultado IsNot Nothing AndAlso resultado.Rows.Count > 0 Then
            Dim fecha = resultado.Rows(0)("ultimaActualizacion")
            If Not IsDBNull(fecha) Then
                ' The date is formatted with the default ToString of the value returned by the
                ' query.
                detalle = $"(Última sincronización: {fecha})"
            End If
        End If

        Return detalle
    End Function

    Private Function RecursoEspecifico(proceso As String) As Image
        Dim imagen As Image = Nothing
        ' Codes must match the ones in ManejarClicksDeBotones exactly; any other code returns
        ' Nothing.
        Select Case proceso
            Case "DASHBOARDS_GERENCIALES"
                imagen = My.Resources.TableroControl360_68
            Case "FACT_VENTAS"
                imagen = My.Resources.SoloVentas_68
            Case "FACT_ROTACION"
                imagen = My.Resources.SoloRotacion_68
            Case "DATA_PLAN_VENTAROTACION"
                imagen = My.Resources.PlanVentasRotacion_68
            Case "FACT_DDD"
                imagen = My.Resources.Mercado_DDD_68
            Case "FACT_RX"
                imagen = My.Resources.RX_pastillas_68
            Case "PHARMA360_MIX"
                imagen = My.Resources.PHARMA360MIX_68
        End Select

        Return imagen

    End Function

End Class
