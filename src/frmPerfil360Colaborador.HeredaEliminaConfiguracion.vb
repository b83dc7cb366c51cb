' Lets an authorised operator copy (inherit) configuration from a base collaborator to a
' destination collaborator, or delete the base collaborator's configuration, and keeps detail
' grids in step with the chosen versions. The version-combo handlers write the version strings
' into form-level fields, and HeredaEliminaConfiguracionColaboradores later passes those strings,
' with the six inherit flags and the origin and destination codes, names and type codes, to
' DB_HeredaConfiguracionColaboradores. A version should therefore be picked before the action
' runs. After a successful inheritance, the destination can become the new base so the profile
' view reloads for it.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Pharma360.ListadeItems
Imports Pharma360.DS_V_APP_COLABORADOR360_FICHEROMEDICO
Imports Pharma360.DS_V_APP_COLABORADOR360_FICHEROMEDICOTableAdapters


Partial Public Class frmPerfil360Colaborador
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' p_tipoAccion takes one of three action codes. Any other value gets an empty v_Mensaje and
    ''' still goes through the validations, but then matches neither branch, so nothing is run or
    ''' changed.
    ''' </summary>
    Sub HeredaEliminaConfiguracionColaboradores(p_tipoAccion As String)

        Try

            Dim v_Mensaje As String = String.Empty
            If p_tipoAccion = "HEREDAYMANTIENE_CONFIGURACION_COLABORADOR_BASE" Then
                v_Mensaje = "Heredar(clonar) información de colaborador. "
            ElseIf p_tipoAccion = "HEREDAYELIMINA_CONFIGURACION_COLABORADOR_BASE" Then
                v_Mensaje = "Remplazar(sustituir) información de colaborador. "
            ElseIf p_tipoAccion = "SOLO_ELIMINA_CONFIGURACION_COLABORADOR_BASE" Then
                v_Mensaje = "Eliminar configuración colaborador Base. "
            End If
            ' Only holders of the OperadorGeneralSistemaFunc permission reach the logic; everyone
            ' else gets just the alert in the Else branch.
            Dim tienePermisos = oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc")
            If tienePermisos Then


            
            ' The entry is logged before validation, so attempts that are rejected below are still
            ' recorded.
            registraLogConeccionyAccion(vg_usuario, "Ingresó a funcionalidad de heredar colaboradores con opción " + p_tipoAccion + ". Heredó configuración desde colaborador: '" + v_CodColaboradoroSupervisorOrigen.ToString() + ", hacia colaborador: " + v_CodColaboradoroSupervisorDestino.ToString())

            ' And binds tighter than Or here, so an origin of 0 always stops the process, while a
            ' destination of 0 only stops it outside the delete-only mode. For example, origin 5,
            ' destination 0 and SOLO_ELIMINA passes, but origin 0 fails in every mode.
            If v_CodColaboradoroSupervisorOrigen = 0 Or v_CodColaboradoroSupervisorDestino = 0 And p_tipoAccion <> "SOLO_ELIMINA_CONFIGURACION_COLABORADOR_BASE" Then
                despliegaAlertaP360yMessageBox(Me, "¡Información incompleta!", "No se seleccionado la información para la ejecución del proceso, asegúrese de seleccionar al colaborador Base y al colaborador destino para realizar esta operación.",
                                   String.Empty, "Alerta")
                Exit Sub
            End If

            ' Identical origin and destination (for example 12 and 12) are rejected only for the
            ' two inherit modes; delete-only ignores the destination.
            If v_CodColaboradoroSupervisorOrigen = v_CodColaboradoroSupervisorDestino And p_tipoAccion <> "SOLO_ELIMINA_CONFIGURACION_COLABORADOR_BASE" Then
                despliegaAlertaP360yMessageBox(Me, "¡Información incorrecta!", "¡El colaborador Base es el mismo que el colaborador destino! Seleccione la información de los colaboradores adecuadamente.",
                                  String.Empty, "Alerta")
                Exit Sub
            End If

            ' Both sides must have type code 1 to inherit. A type code of 2 on either side, or any
            ' other code, is rejected unless the action is delete-only.
            If (v_CodTipoColaboradoroSupervisorOrigen <> 1 Or v_CodTipoColaboradoroSupervisorDestino <> 1) And p_tipoAccion <> "SOLO_ELIMINA_CONFIGURACION_COLABORADOR_BASE" Then
                despliegaAlertaP360yMessageBox(Me, "¡Rol de colaborador incorrecto para operación!", "Esta función solo se puede ejecutar para colaboradores, no para niveles de supervisión",
                                 String.Empty, "Alerta")
                Exit Sub
            End If

        
            Dim results As Integer
            ' Both inherit modes make the same database call. Only p_tipoAccion, passed through,
            ' tells keeping the destination's data apart from replacing it.
            If p_tipoAccion = "HEREDAYMANTIENE_CONFIGURACION_COLABORADOR_BASE" Or p_tipoAccion = "HEREDAYELIMINA_CONFIGURACION_COLABORADOR_BASE" Then
                ' At least one of the six inherit flags must be set; otherwise the user is told to
                ' mark options and nothing is sent.
                If (v_heredaSegmentosxColaborador Or v_heredaPoblacionesxColaborador Or v_heredaPesosRepresentacionVentas Or
                v_heredaPesosComisiones Or v_heredaBricks Or v_heredaFicheroMedico) Then

                    results = MsgBox("Con este proceso se heredará la configuración del colaborador: '" + v_NombreColaboradoroSupervisorOrigen +
                              "', hacia el colaborador: '" + v_NombreColaboradoroSupervisorDestino +
                              "', en los periodos seleccionados. Esto puede eliminar las configuraciones existentes de '" + v_NombreColaboradoroSupervisorDestino + "' para dichos periodos. ¿Está seguro de proceder?",
                              vbYesNoCancel, "¿" + v_Mensaje + "?")

                    ' Only Yes proceeds. No and Cancel both leave through the Exit Sub in the Else
                    ' branch.
                    If results = vbYes Then

                        ' Each of the six configuration kinds is sent as a triple: its flag, the
                        ' origin version string and the destination version string, all set
                        ' earlier by the version combos.
                        DB_HeredaConfiguracionColaboradores(v_CodColaboradoroSupervisorOrigen, v_CodColaboradoroSupervisorDestino,
                                                                    v_heredaSegmentosxColaborador, v_cadenaVersionesSegmentosxColaboradorOrigen,
                                                                    v_cadenaVersionesSegmentosxColaboradorDestino,
                                                                    v_heredaPoblacionesxColaborador, v_cadenaVersionesPoblacionesxColaboradorOrigen,
                                                                    v_cadenaVersionesPoblacionesxColaboradorDestino,
                                                                    v_heredaPesosRepresentacionVentas, v_cadenaVersionesPesosRepresentacionVentasOrigen,
                                                                    v_cadenaVersionesPesosRepresentacionVentasDestino,
                                                                    v_heredaPesosComisiones, v_cadenaVersionesPesosComisionesOrigen,
                                                                    v_cadenaVersionesPesosComisionesDestino,
                                                                    v_heredaBricks, v_cadenaVersionesBricksOrigen,
                                                                    v_cadenaVersionesBricksDestino,
                                                                    v_heredaFicheroMedico, v_cadenaVersionesPesosFicheroMedicoOrigen,
                                                                    v_cadenaVersionesPesosFicheroMedicoDestino, p_tipoAccion)

                        registraLogConeccionyAccion(vg_usuario, "Proceso de heredar finalizado, Se han generado las configuraciones para el colaborador: '" + v_NombreColaboradoroSupervisorDestino + "'. Usando como base al colaborador:" + v_NombreColaboradoroSupervisorOrigen)


                        despliegaAlertaP360(Me, "Proceso de heredar finalizado", "Se han generado las configuraciones para el colaborador " + v_NombreColaboradoroSupervisorDestino,
                              String.Empty, My.Resources.info_icon32)

      
                        ' A second, optional prompt. Declining it leaves the form as it is, with
                        ' the inheritance already saved.
                        results = MsgBox("El proceso de heredar la información ha finalizado. ¿Desea ver los resultados para el colaborador: '" + v_NombreColaboradoroSupervisorDestino + "'?",
                                vbYesNoCancel, "Proceso finalizado")
                        If results = vbYes Then

                            registraLogConeccionyAccion(vg_usuario, "Seleccionó la opción de ver el colaborador que acaba de heredar. Para el colaborador heredado: " + v_CodColaboradoroSupervisorDestino.ToString + " " + System.Reflection.MethodBase.GetCurrentMethod().Name)
                            v_modalidad = "VISUALIZAR PERFIL"

                            ' This must run before the next call. It copies the destination's
                            ' code, name, function and type into the origin fields, so the query
                            ' below loads the destination. Afterwards origin and destination are
                            ' equal, so another inherit without reselecting would be stopped by
                            ' the same-collaborator check.
                            SeteaNuevoColaboradorBaseParaAnalisisYOperaciones()

                            consultaConfiguracionesdeAsignacionesparaColaboradorBase(v_CodColaboradoroSupervisorOrigen)

                            habilitaOpcionesModoHeredarPerfilColaborador360(False)

                        End If
                    Else
                        Exit Sub
                    End If
                Else
                    despliegaAlertaP360yMessageBox(Me, "Informacion incompleta", "No ha seleccionado ninguna configuración del colaborador: '" + v_NombreColaboradoroSupervisorOrigen +
                                  "' para ser heredada al colaborador: '" + v_NombreColaboradoroSupervisorDestino + "'. Por favor marque las opciones requeridas antes de proceder. ",
                                  String.Empty, "Alerta")
                    Exit Sub
                End If
            ElseIf p_tipoAccion = "SOLO_ELIMINA_CONFIGURACION_COLABORADOR_BASE" Then

                ' The delete-only branch always acts on the origin collaborator.
                results = MsgBox("Con este proceso se eliminará toda la configuración del colaborador' " + v_NombreColaboradoroSupervisorOrigen +
                          "', en los periodos seleccionados. ¿Está seguro de proceder?",
                          vbYesNoCancel, "¿Eliminar la información de colaborador?")

                ' The destination code is sent as 0 and every destination version string as
                ' Nothing. The inherit flags and origin version strings still decide which
                ' configurations and versions are deleted.
                If results = vbYes Then
                    ' llamar función
                    DB_HeredaConfiguracionColaboradores(v_CodColaboradoroSupervisorOrigen, 0,
                                                               v_heredaSegmentosxColaborador, v_cadenaVersionesSegmentosxColaboradorOrigen,
                                                               Nothing,
                                                               v_heredaPoblacionesxColaborador, v_cadenaVersionesPoblacionesxColaboradorOrigen,
                                                               Nothing,
                                                               v_heredaPesosRepresentacionVentas, v_cadenaVersionesPesosRepresentacionVentasOrigen,
                                                               Nothing,
                                                               v_heredaPesosComisiones, v_cadenaVersionesPesosComisionesOrigen,
                                                               Nothing,
                                                               v_heredaBricks, v_cadenaVersionesBricksOrigen,
                                                               Nothing,
                                                               v_heredaFicheroMedico, v_cadenaVersionesPesosFicheroMedicoOrigen,
                                                               Nothing, p_tipoAccion)

                    registraLogConeccionyAccion(vg_usuario, "Proceso de eliminación finalizado, Se han eliminado las configuraciones para el colaborador: " + v_NombreColaboradoroSupervisorOrigen)
                    '' mostrar mensaje alerta de procesado
                    despliegaAlertaP360(Me, "Proceso de eliminación finalizado", "Se han eliminado configuraciones para el colaborador " + v_NombreColaboradoroSupervisorOrigen,
                              String.Empty, My.Resources.info_icon32)

        
                    ' There is no origin swap here, because the affected collaborator is already
                    ' the origin.
                    results = MsgBox("El proceso de heredar la información ha finalizado. ¿Desea ver los resultados para el colaborador: '" + v_NombreColaboradoroSupervisorOrigen + "'?",
                                    vbYesNoCancel, "Proceso finalizado")
                    If results = vbYes Then
                        registraLogConeccionyAccion(vg_usuario, "Seleccionó la opción de ver el colaborador que acaba de heredar. Para el colaborador heredado: " + v_CodColaboradoroSupervisorOrigen.ToString + " " + System.Reflection.MethodBase.GetCurrentMethod().Name)
                        v_modalidad = "VISUALIZAR PERFIL"

                        consultaConfiguracionesdeAsignacionesparaColaboradorBase(v_CodColaboradoroSupervisorOrigen)

                        habilitaOpcionesModoHeredarPerfilColaborador360(False)
                    End If

                Else
                    Exit Sub
                End If
            End If
            Else

                ' Both title and text are looked up through GetString before display.
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If

        Catch ex As Exception
            ' The caller gets a new exception whose message is the original message followed by
            ' this method's signature text.
            Throw New Exception(ex.Message + System.Reflection.MethodBase.GetCurrentMethod().ToString)
        End Try

    End Sub


    ''' <summary>
    ''' After a grid cell is edited, its column is resized to fit its content. Any error from that
    ''' is ignored.
    ''' </summary>
    Private Sub GridViewResumenAccionesHeredarP360_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles GridViewResumenAccionesHeredarP360.CellValueChanged
        Try
            Dim view As GridView = TryCast(sender, GridView)
            ' e.Column is the column of the changed cell, so only that column is resized.
            e.Column.BestFit()
        Catch ex As Exception
        End Try
    End Sub

    Sub SeteaNuevoColaboradorBaseParaAnalisisYOperaciones()

        Try

            ' The four origin fields take the destination's values; the destination fields are
            ' left unchanged. Errors are ignored.
            v_CodColaboradoroSupervisorOrigen = v_CodColaboradoroSupervisorDestino
            v_NombreColaboradoroSupervisorOrigen = v_NombreColaboradoroSupervisorDestino
            v_CodFuncionColaboradoroSupervisorOrigen = v_CodFuncionColaboradoroSupervisorDestino
            v_CodTipoColaboradoroSupervisorOrigen = v_CodTipoColaboradoroSupervisorDestino

        Catch ex As Exception
        End Try

    End Sub

    Private Sub cmbversionZonasVisita_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbversionZonasVisita.SelectedIndexChanged
        Try
            ' The combo text is expected as "month-year": the part before the first hyphen becomes
            ' the month string and the rest is converted to the Integer year. Without a hyphen, or
            ' with a non-numeric year, an exception is thrown and reported, so the grid is not
            ' refilled and the previous month and year remain.
            Dim v_indexoEnString As Integer = cmbversionZonasVisita.Text.IndexOf("-")
            ' The same combo text is stored for origin and destination, so inheriting this
            ' configuration uses one version on both sides.
            v_cadenaVersionesPoblacionesxColaboradorOrigen = cmbversionZonasVisita.Text
            v_cadenaVersionesPoblacionesxColaboradorDestino = cmbversionZonasVisita.Text
            v_mesZonasVisita = cmbversionZonasVisita.Text.Substring(0, v_indexoEnString)
            v_anioZonasVisita = cmbversionZonasVisita.Text.Substring(v_indexoEnString + 1)

            ' Type code 1 loads by collaborator and 2 by supervisor, as in Show.
            If v_CodTipoColaboradoroSupervisorOrigen = 1 Then
                V_APP_COLABORADOR360_POBLACIONESTableAdapter.FillByColab(DS_V_APP_COLABORADOR360_POBLACIONES.V_APP_COLABORADOR360_POBLACIONES,
                                                             v_CodColaboradoroSupervisorOrigen, v_anioZonasVisita, v_mesZonasVisita)
            ElseIf v_CodTipoColaboradoroSupervisorOrigen = 2 Then
                V_APP_COLABORADOR360_POBLACIONESTableAdapter.FillBySup(DS_V_APP_COLABORADOR360_POBLACIONES.V_APP_COLABORADOR360_POBLACIONES,
                                                             v_CodColaboradoroSupervisorOrigen, v_anioZonasVisita, v_mesZonasVisita)
            End If

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), "", "Error")
        End Try
    End Sub

    Private Sub cmbversionFicheroMedico_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbversionFicheroMedico.SelectedIndexChanged

        Try
            ' This stays 0 when no ListadeItems is selected, and the fill below still runs with ID
            ' 0.
            Dim v_idConfigFicheroMedico As Integer = 0

            ' A selection that is not a ListadeItems, including no selection, clears both version
            ' strings, so an inherit run afterwards sends empty strings for this configuration.
            If TypeOf Me.cmbversionFicheroMedico.SelectedItem Is ListadeItems Then
                Dim item As ListadeItems = Me.cmbversionFicheroMedico.SelectedItem
                v_idConfigFicheroMedico = item.ID
                v_cadenaVersionesPesosFicheroMedicoOrigen = v_idConfigFicheroMedico.ToString
                v_cadenaVersionesPesosFicheroMedicoDestino = v_idConfigFicheroMedico.ToString
            Else
                v_cadenaVersionesPesosFicheroMedicoOrigen = ""
                v_cadenaVersionesPesosFicheroMedicoDestino = ""
            End If

            ' Month and year are reset, since these fills take the configuration ID rather than a
            ' period.
            v_mesFicheroMedico = ""
            v_anioFicheroMedico = 0
            ' If the origin type code is neither 1 nor 2, no fill is made and the grid keeps its
            ' previous rows.
            If v_CodTipoColaboradoroSupervisorOrigen = 1 Then
                V_APP_COLABORADOR360_FICHEROMEDICOTableAdapter.FillByColab(DS_V_APP_COLABORADOR360_FICHEROMEDICO.V_APP_COLABORADOR360_FICHEROMEDICO, v_CodColaboradoroSupervisorOrigen, v_idConfigFicheroMedico)
            ElseIf v_CodTipoColaboradoroSupervisorOrigen = 2 Then
                V_APP_COLABORADOR360_FICHEROMEDICOTableAdapter.FillBySup(DS_V_APP_COLABORADOR360_FICHEROMEDICO.V_APP_COLABORADOR360_FICHEROMEDICO, v_CodColaboradoroSupervisorOrigen, v_idConfigFicheroMedico)
            End If
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), "", "Error")
        End Try
    End Sub


End Class
