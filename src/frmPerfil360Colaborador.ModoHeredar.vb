' Switches the profile wizard between an inherit mode and a delete-only mode, and runs the copy or
' delete of a source collaborator's configuration. Choosing a source in the origin lookup loads
' its data, picks the mode from its type code, queries its configuration versions and shows its
' photo. Choosing a destination stores that collaborator's code, function, name and type. Each
' toggle switch writes a 0/1 flag into a form field, and the completion page combines those flags
' with the row counts of the configuration grids to build the summary. The three action buttons
' each pass a fixed operation string to HeredaEliminaConfiguracionColaboradores and report any
' failure in an alert.
Imports Module_ClasesP360
Imports System.ComponentModel
Imports System.Data.Common
Imports System.IO
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList.Nodes

Partial Public Class frmPerfil360Colaborador
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True shows the inherit welcome page and the copy controls and hides the delete controls;
    ''' False does the reverse. Each control gets the same value for Visible and Enabled, so a
    ''' hidden control is also disabled. Any exception is swallowed, which can leave the screen only
    ''' partly switched.
    ''' </summary>
    Public Sub habilitaOpcionesModoHeredarPerfilColaborador360(habilitaModoCopiado As Boolean)
        Try
            ' The target page is selected first, so by the time the other welcome page is hidden
            ' and disabled below, the wizard is already showing the page that stays.
            If habilitaModoCopiado Then
                Me.WizardControlPerfil360.SelectedPage = Me.WelcomeWizard_P360HeredaColaborador
            Else
                Me.WizardControlPerfil360.SelectedPage = Me.WelcomeWizard_P360PerfilColaborador
            End If

            ' The two welcome pages take opposite values, so exactly one of them is enabled and
            ' visible after this call.
            Me.WelcomeWizard_P360PerfilColaborador.Enabled = Not habilitaModoCopiado
            Me.WelcomeWizard_P360PerfilColaborador.Visible = Not habilitaModoCopiado

            Me.WelcomeWizard_P360HeredaColaborador.Enabled = habilitaModoCopiado
            Me.WelcomeWizard_P360HeredaColaborador.Visible = habilitaModoCopiado

            'propiedades páginas de copiado de configuración
            ToggleSwitchSegmentosCompetitivos.Visible = habilitaModoCopiado
            ToggleSwitchZonasVisita.Visible = habilitaModoCopiado
            ToggleSwitchPesosRepresentacion.Visible = habilitaModoCopiado
            ToggleSwitchPesosComisiones.Visible = habilitaModoCopiado
            ToggleSwitchFicheroMedico.Visible = habilitaModoCopiado
            ToggleSwitchBricks.Visible = habilitaModoCopiado
            GridControlResumenAccionesHeredarP360.Visible = habilitaModoCopiado
            btnCopiarConfiguracionyMantenerConfRepFuente.Visible = habilitaModoCopiado
            GroupBoxCopiarConfiguracion.Visible = habilitaModoCopiado
            imageO.Visible = habilitaModoCopiado
            btnCopiarConfiguracionyBorrarConfRepFuente.Visible = habilitaModoCopiado

            ' The delete controls take the negated value, so copy controls and delete controls are
            ' never shown at the same time.
            btnEliminarConfiguracionFuente.Visible = Not habilitaModoCopiado
            GroupBoxEliminarConfiguracion.Visible = Not habilitaModoCopiado

            ' This block repeats the Visible block above for Enabled; a control added to one block
            ' must also be added to the other, or it can end up hidden but enabled.
            ToggleSwitchSegmentosCompetitivos.Enabled = habilitaModoCopiado
            ToggleSwitchZonasVisita.Enabled = habilitaModoCopiado
            ToggleSwitchPesosRepresentacion.Enabled = habilitaModoCopiado
            ToggleSwitchPesosComisiones.Enabled = habilitaModoCopiado
            ToggleSwitchFicheroMedico.Enabled = habilitaModoCopiado
            ToggleSwitchBricks.Enabled = habilitaModoCopiado
            GridControlResumenAccionesHeredarP360.Enabled = habilitaModoCopiado
            btnCopiarConfiguracionyMantenerConfRepFuente.Enabled = habilitaModoCopiado
            GroupBoxCopiarConfiguracion.Enabled = habilitaModoCopiado
            imageO.Enabled = habilitaModoCopiado
            btnCopiarConfiguracionyBorrarConfRepFuente.Enabled = habilitaModoCopiado

            btnEliminarConfiguracionFuente.Enabled = Not habilitaModoCopiado
            GroupBoxEliminarConfiguracion.Enabled = Not habilitaModoCopiado

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Runs only when the origin binding source has a current item. The type, function and code
    ''' fields tested below are not assigned in this handler, so they must already be current when
    ''' preparaInformacionGeneralFuncionalidad returns.
    ''' </summary>
    Private Sub GridLookUpEditColaboradorOrigen_EditValueChanged(sender As Object, e As EventArgs) Handles GridLookUpEditColaboradorOrigen.EditValueChanged
        Try
            If Not VAPPCOLABORADOR360PERFIL_OrigenBindingSource.Current Is Nothing Then
                Dim selectedColaboradorOrigen = GridLookUpEditColaboradorOrigen.GetSelectedDataRow()
                ' If no row is selected, .Row on Nothing throws, and the Catch reports it and
                ' disables the copy and delete buttons without updating fields or photo.
                Dim DatosFila = DirectCast(selectedColaboradorOrigen, System.Data.DataRowView).Row
                'seteamos información de usuario en apertura de formulario en función de selector de primera página de wizard
                preparaInformacionGeneralFuncionalidad(DatosFila)

                ' Type 2 switches the screen to delete-only mode. Type 1 switches it back to copy
                ' mode.
                If v_CodTipoColaboradoroSupervisorOrigen = 2 Then
                    ' Any type code other than 1 or 2 leaves the screen in whatever mode it was
                    ' already in.
                    habilitaOpcionesModoHeredarPerfilColaborador360(False)
                ElseIf v_CodTipoColaboradoroSupervisorOrigen = 1 Then
                    habilitaOpcionesModoHeredarPerfilColaborador360(True)
                End If

                'consutlamos versiones de configuraciones a nivel colaborador
                If v_CodTipoColaboradoroSupervisorOrigen = 1 Then
                    ' Type 1 loads collaborator-level configurations. For any other type, only
                    ' function code 2 loads supervisor configurations, so for example type 2 with
                    ' function 3 queries nothing.
                    consultaConfiguracionesdeAsignacionesparaColaboradorBase(v_CodColaboradoroSupervisorOrigen)
                Else
                    If v_CodFuncionColaboradoroSupervisorOrigen = 2 Then
                        consultaConfiguracionesdeAsignacionesparaSupervisorBase(v_CodColaboradoroSupervisorOrigen)
                    End If
                End If

                'Consultamos la foto de la tabla
                If DatosFila("FOTO") Is Nothing Or IsDBNull(DatosFila("FOTO")) Then
                    ' VB's Or does not short-circuit, so both tests run. A null or DBNull FOTO
                    ' shows the no_image resource instead.
                    FotoColaboradorOrigen.Image = My.Resources.no_image
                Else
                    Dim VarMemoryStream As MemoryStream
                    ' FOTO is cast to a byte array, and any other type throws into the Catch. The
                    ' stream stays open because Image.FromStream needs its stream for the whole
                    ' life of the image.
                    VarMemoryStream = New MemoryStream(CType(DatosFila("FOTO"), Byte()))
                    FotoColaboradorOrigen.Image = Image.FromStream(VarMemoryStream)
                End If
            End If
        Catch ex As Exception
            ' After any failure, all three action buttons are disabled, so no copy or delete can
            ' run against a partly loaded source. They come back only when a later selection
            ' reaches habilitaOpcionesModoHeredarPerfilColaborador360.
            btnCopiarConfiguracionyMantenerConfRepFuente.Enabled = False
            btnCopiarConfiguracionyBorrarConfRepFuente.Enabled = False
            btnEliminarConfiguracionFuente.Enabled = False
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Reads the selected destination row the same way as the origin handler and stores four
    ''' destination fields. cargainformacionresumen later uses the name. Errors are swallowed
    ''' silently, so a failed selection can leave earlier destination values in place.
    ''' </summary>
    Private Sub GridLookUpEditColaboradorDestino_EditValueChanged(sender As Object, e As EventArgs) Handles GridLookUpEditColaboradorDestino.EditValueChanged
        Try
            If Not VAPPCOLABORADOR360PERFIL_DestinoBindingSource.Current Is Nothing Then
                Dim selectedColaboradorDestino = GridLookUpEditColaboradorDestino.GetSelectedDataRow()
                Dim DatosFila = DirectCast(selectedColaboradorDestino, System.Data.DataRowView).Row

                Me.v_CodColaboradoroSupervisorDestino = DatosFila("COD_COLAB")
                Me.v_CodFuncionColaboradoroSupervisorDestino = DatosFila("COD_FUNCION_COLABORADOR")
                Me.v_NombreColaboradoroSupervisorDestino = DatosFila("COLABORADOR")
                ' The type code comes from DB_ObtenerTipoColaborador on the collaborator code, not
                ' from the grid row, so every destination change makes that extra call.
                Me.v_CodTipoColaboradoroSupervisorDestino = DB_ObtenerTipoColaborador(Me.v_CodColaboradoroSupervisorDestino)

                'Consultamos la foto de la tabla
                If DatosFila("FOTO") Is Nothing Or IsDBNull(DatosFila("FOTO")) Then
                    FotoColaboradorDestino.Image = My.Resources.no_image
                Else
                    Dim VarMemoryStream As MemoryStream
                    VarMemoryStream = New MemoryStream(CType(DatosFila("FOTO"), Byte()))
                    FotoColaboradorDestino.Image = Image.FromStream(VarMemoryStream)
                End If

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The summary is rebuilt each time the completion page initializes, so it reflects the toggles
    ''' and destination at that moment. If the rebuild fails, the grid keeps its previous content.
    ''' </summary>
    Private Sub CompletionWizardPageHeredarP360_PageInit(sender As Object, e As EventArgs) Handles CompletionWizardPageHeredarP360.PageInit
        Try
            cargainformacionresumen()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Builds the summary only when the source is type 1. For other types the grid is left with
    ''' whatever it showed before.
    ''' </summary>
    Public Sub cargainformacionresumen()
        Try

            If v_CodTipoColaboradoroSupervisorOrigen = 1 Then

                ' A new list is built on every call, so summary rows never pile up across visits
                ' to the page.
                Dim resumenConfiguracion As BindingList(Of Module_ClasesP360.opcionesHeredarConfiguracionColaboradores) = New BindingList(Of Module_ClasesP360.opcionesHeredarConfiguracionColaboradores)

                'llenamos el gridcontrol de resumen
                resumenConfiguracion.AllowNew = True
                ' The rows can be neither removed nor edited, so the summary stays a read-only
                ' report.
                resumenConfiguracion.AllowRemove = False
                resumenConfiguracion.RaiseListChangedEvents = True
                resumenConfiguracion.AllowEdit = False

                ' Each row holds an area label, the origin's version string and a message that
                ' appears only when the flag is non-zero. For example, flag 1 with the segments
                ' view showing 12 rows gives "Se heredarán 12 segmentos a: " followed by the
                ' destination name, while flag 0 gives an empty string. IIf evaluates both
                ' branches, so the count and the text are built even when the flag is 0.
                resumenConfiguracion.Add(New Module_ClasesP360.opcionesHeredarConfiguracionColaboradores("Segmentos Competitivos", v_cadenaVersionesSegmentosxColaboradorOrigen, IIf(Convert.ToBoolean(v_heredaSegmentosxColaborador), "Se heredarán " + GridControlColaborador360_Segmentos.DefaultView.DataRowCount.ToString + " segmentos a: " + v_NombreColaboradoroSupervisorDestino, String.Empty)))
                resumenConfiguracion.Add(New Module_ClasesP360.opcionesHeredarConfiguracionColaboradores("Regiones de Visita", v_cadenaVersionesPoblacionesxColaboradorOrigen, IIf(Convert.ToBoolean(v_heredaPoblacionesxColaborador), "Se heredarán " + GridControlColaborador360_ZonasVisita.DefaultView.DataRowCount.ToString + " zonas a: " + v_NombreColaboradoroSupervisorDestino, String.Empty)))
                resumenConfiguracion.Add(New Module_ClasesP360.opcionesHeredarConfiguracionColaboradores("Asignación de contactos (Fichero)", v_cadenaVersionesPesosFicheroMedicoOrigen, IIf(Convert.ToBoolean(v_heredaFicheroMedico), "Se heredarán " + GridControlColaborador360_FicheroMedico.DefaultView.DataRowCount.ToString + " contactos a: " + v_NombreColaboradoroSupervisorDestino, String.Empty)))
                resumenConfiguracion.Add(New Module_ClasesP360.opcionesHeredarConfiguracionColaboradores("Bloques Territoriales (Bricks)", v_cadenaVersionesBricksOrigen, IIf(Convert.ToBoolean(v_heredaBricks), "Se heredarán " + GridControlColaborador360_Bricks.DefaultView.DataRowCount.ToString + " bricks a: " + v_NombreColaboradoroSupervisorDestino, String.Empty)))
                resumenConfiguracion.Add(New Module_ClasesP360.opcionesHeredarConfiguracionColaboradores("Pesos(%) representación visita", v_cadenaVersionesPesosRepresentacionVentasOrigen, IIf(Convert.ToBoolean(v_heredaPesosRepresentacionVentas), "Se heredarán " + GridControlColaborador360_PesosRepresentacion.DefaultView.DataRowCount.ToString + " registros a: " + v_NombreColaboradoroSupervisorDestino, String.Empty)))
                resumenConfiguracion.Add(New Module_ClasesP360.opcionesHeredarConfiguracionColaboradores("Pesos(%) comisiones", v_cadenaVersionesPesosComisionesOrigen, IIf(Convert.ToBoolean(v_heredaPesosComisiones), "Se heredarán " + GridControlColaborador360_PesosComisiones.DefaultView.DataRowCount.ToString + " registros a: " + v_NombreColaboradoroSupervisorDestino, String.Empty)))

                Me.GridControlResumenAccionesHeredarP360.DataSource = resumenConfiguracion

                ' The caption names both origin and destination, so it shows stale names if either
                ' selection handler failed.
                GridControlResumenAccionesHeredarP360.DefaultView.ViewCaption = "Heredará configuraciones de " + v_NombreColaboradoroSupervisorOrigen + " para " + v_NombreColaboradoroSupervisorDestino + ". Detalle:"

                Me.GridControlResumenAccionesHeredarP360.Refresh()

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Convert.ToInt32 on IsOn stores 1 or 0, the flag that cargainformacionresumen tests. The
    ''' Finally calls cerrarP360WaitForm on every path, even though nothing here opens a wait form.
    ''' On error it is called twice.
    ''' </summary>
    Private Sub ToggleSwitchSegmentosCompetitivos_Toggled(sender As Object, e As EventArgs) Handles ToggleSwitchSegmentosCompetitivos.Toggled
        Try
            Try
                v_heredaSegmentosxColaborador = Convert.ToInt32(ToggleSwitchSegmentosCompetitivos.IsOn)
            Catch ex As Exception
                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End Try

        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as the segments toggle, storing the flag for visit zones.
    ''' </summary>
    Private Sub ToggleSwitchZonasVisita_Toggled(sender As Object, e As EventArgs) Handles ToggleSwitchZonasVisita.Toggled
        Try
            Try
                v_heredaPoblacionesxColaborador = Convert.ToInt32(ToggleSwitchZonasVisita.IsOn)
            Catch ex As Exception
                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End Try
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern, storing the flag for the contact file.
    ''' </summary>
    Private Sub ToggleSwitchFicheroMedico_Toggled(sender As Object, e As EventArgs) Handles ToggleSwitchFicheroMedico.Toggled
        Try
            Try
                v_heredaFicheroMedico = Convert.ToInt32(ToggleSwitchFicheroMedico.IsOn)
            Catch ex As Exception
                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End Try
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern, except that the Catch does not close the wait form. Only the Finally does.
    ''' </summary>
    Private Sub ToggleSwitchBricks_Toggled(sender As Object, e As EventArgs) Handles ToggleSwitchBricks.Toggled
        Try
            Try
                v_heredaBricks = Convert.ToInt32(ToggleSwitchBricks.IsOn)
            Catch ex As Exception
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End Try
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern, storing the flag for representation weights.
    ''' </summary>
    Private Sub ToggleSwitchPesosRepresentacion_Toggled(sender As Object, e As EventArgs) Handles ToggleSwitchPesosRepresentacion.Toggled
        Try
            Try
                v_heredaPesosRepresentacionVentas = Convert.ToInt32(ToggleSwitchPesosRepresentacion.IsOn)
            Catch ex As Exception
                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End Try
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern, storing the flag for commission weights.
    ''' </summary>
    Private Sub ToggleSwitchPesosComisiones_Toggled(sender As Object, e As EventArgs) Handles ToggleSwitchPesosComisiones.Toggled
        Try
            Try
                v_heredaPesosComisiones = Convert.ToInt32(ToggleSwitchPesosComisiones.IsOn)

            Catch ex As Exception
                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
            End Try
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' The literal is passed unchanged to HeredaEliminaConfiguracionColaboradores, so it must match
    ''' a value that method recognizes. The business exception is caught before the general one, so
    ''' the user sees its errorP360Mensaje rather than the LeeExcepcion text. Swapping the two Catch
    ''' clauses would lose that.
    ''' </summary>
    Private Sub btnCopiarConfiguracionyMantenerConfRepFuente_Click(sender As Object, e As EventArgs) Handles btnCopiarConfiguracionyMantenerConfRepFuente.Click
        Dim tipoOperacion As String
        tipoOperacion = "HEREDAYMANTIENE_CONFIGURACION_COLABORADOR_BASE"

        Try
            HeredaEliminaConfiguracionColaboradores(tipoOperacion)

        Catch errorP360Exception As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, errorP360Exception.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Identical to the keep variant except for the operation literal. Neither copy button checks
    ''' the source type before calling.
    ''' </summary>
    Private Sub btnCopiarConfiguracionyBorrarConfRepFuente_Click(sender As Object, e As EventArgs) Handles btnCopiarConfiguracionyBorrarConfRepFuente.Click
        Dim tipoOperacion As String
        tipoOperacion = "HEREDAYELIMINA_CONFIGURACION_COLABORADOR_BASE"

        Try
            HeredaEliminaConfiguracionColaboradores(tipoOperacion)

        Catch errorP360Exception As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, errorP360Exception.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' The delete button is the only action that checks the source role before running.
    ''' </summary>
    Private Sub btnEliminarConfiguracionFuente_Click(sender As Object, e As EventArgs) Handles btnEliminarConfiguracionFuente.Click
        Dim tipoOperacion As String
        tipoOperacion = "SOLO_ELIMINA_CONFIGURACION_COLABORADOR_BASE"

        Try
            ' Any source type other than 1 is refused with an alert, and nothing is called.
            If v_CodTipoColaboradoroSupervisorOrigen <> 1 Then

                despliegaAlertaP360yMessageBox(Me, "¡Rol de colaborador incorrecto para operación!", "Esta función solo se puede ejecutar para colaboradores, no para niveles de supervisión", String.Empty, "Alerta")
                Exit Sub
            End If

            HeredaEliminaConfiguracionColaboradores(tipoOperacion)
            ' The button is disabled only after a successful run. A failure jumps to the Catch and
            ' leaves it enabled, so the user can retry.
            btnEliminarConfiguracionFuente.Enabled = False

        Catch errorP360Exception As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, errorP360Exception.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

End Class
