''' <summary>
''' Main form for one physician: the prescribing dashboard, a checklist of sales staff, and a ribbon
''' button that saves the ticked staff against the current visit file. Open it through Show(code,
''' name) so the physician and file fields are set before Load reads them.
''' </summary>
Public Class frmPerfilPresciptivoMedico

#Region "VARIABLES GLOBALES Y CONFIGURACIÓN DASHBOARD"

    ''' <summary>
    ''' URL del Dashboard de perfil prescriptivo de Médicos
    ''' </summary>
    Private Const DASHBOARD_URL As String = "https://dashboards.example/dashboardsP360/dashboardPerfilPrescriptivo.xml"

    ''' <summary>
    ''' Objeto para manejar el redimensionado de controles
    ''' </summary>
    Private oRedimensionarP360 As New RedimensionarP360

    ''' <summary>
    ''' Almacena el código del médico auditado (pasado por el sistema)
    ''' </summary>
    Private v_cod_medico_auditoria As String = String.Empty

    ''' <summary>
    ''' Almacena el código del fichero vigente para sincronización
    ''' </summary>
    Private v_cod_fichero_vigente As Integer = 0

    ''' <summary>
    ''' Constante: Tipo visitado médico
    ''' </summary>
    Private Const TIPO_VISITADO As String = "medico"

    ''' <summary>
    ''' Constante: Frecuencia de visita por defecto
    ''' </summary>
    Private Const FRECUENCIA_DEFAULT As Integer = 1

#End Region

#Region "SUBRUTINAS de Eventos o Funciones de Apoyo"

    ''' <summary>
    ''' Muestra el perfil prescriptivo del médico con su dashboard correspondiente
    ''' </summary>
    ''' <param name="p_cod_medico_auditoria">Código del médico a visualizar</param>
    ''' <param name="p_nombre_medico_auditoria">Nombre del médico para mostrar en título</param>
    Public Overloads Sub Show(ByVal p_cod_medico_auditoria As String,
                              ByVal p_nombre_medico_auditoria As String)
        Try
            ' Validar que se reciba el código del médico
            If String.IsNullOrWhiteSpace(p_cod_medico_auditoria) Then
                despliegaAlertaP360yMessageBox(Me,
                                               My.Resources.mensaje_alertaEjecucionProceso,
                                               "Debe seleccionar un médico antes de acceder al perfil prescriptivo.",
                                               String.Empty,
                                               "Alerta")
                ' Returning here leaves the form created but never shown, so Load never runs for
                ' it.
                Return
            End If

            ' Mostrar el nombre del médico auditado en la etiqueta de cabecera de la ventana.
            LabelControlMedicoSeleccionado.Text = If(String.IsNullOrWhiteSpace(p_nombre_medico_auditoria),
                                                     "Médico sin nombre registrado",
                                                     p_nombre_medico_auditoria.Trim)

            ' Guardar el código del médico auditado en variable global para su uso en el dashboard
            v_cod_medico_auditoria = p_cod_medico_auditoria.Trim

            ' Guardar el código del fichero vigente desde variable global
            v_cod_fichero_vigente = vg_codigo_fichero_medico_version_vigente

            ' This must stay after the fields are set. The first Show raises Load, and Load only
            ' marks assigned staff when both the file code and the physician code are already
            ' filled in.
            MyBase.Show()
            Application.DoEvents()
        Catch ex As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me,
                                           My.Resources.mensaje_alertaEjecucionProceso,
                                           ex.errorP360Mensaje,
                                           String.Empty,
                                           "Error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me,
                                           My.Resources.mensaje_errorEjecucionProceso,
                                           LeeExcepcion(ex),
                                           String.Empty,
                                           "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Muestra el formulario de forma asíncrona
    ''' </summary>
    Public Async Function ShowAsync() As Task
        ' This calls the parameterless base Show, not the overload above. The physician code stays
        ' empty and the file code stays 0, so Load skips the initial marking.
        Me.Show()
        ' The task is already complete, so awaiting ShowAsync does not wait for Load to finish
        ' loading the dashboard.
        Await Task.CompletedTask
    End Function

    ''' <summary>
    ''' Marca en el listado de colaboradores aquellos que ya están asignados al médico en el fichero vigente.
    ''' Las asignaciones se obtienen filtrando por fichero vigente, médico y tipo visitado 'medico'.
    ''' </summary>
    Private Sub CargarYMarcarColaboradoresAsignados()
        Try
            ' Validar que existe fichero vigente
            If v_cod_fichero_vigente <= 0 Then
                ' These guards only log, because this runs from Load and should not raise an alert
                ' when there is nothing to mark.
                registraLogConeccionyAccion(vg_usuario,
                                           "frmPerfilPresciptivoMedico: No hay fichero vigente configurado para cargar asignaciones.")
                Return
            End If

            ' Validar que hay médico seleccionado
            If String.IsNullOrEmpty(v_cod_medico_auditoria) Then
                registraLogConeccionyAccion(vg_usuario,
                                           "frmPerfilPresciptivoMedico: No hay médico seleccionado para cargar asignaciones.")
                Return
            End If

            ' Obtener los colaboradores asignados al médico en el fichero vigente
            Dim comerciales_asignados As List(Of Integer) = DB_ObtenerColaboradoresAsignadosEnFichero(
                v_cod_fichero_vigente,
                v_cod_medico_auditoria,
                TIPO_VISITADO)

            ' Marcar en el listado los colaboradores que ya están asignados
            For idx As Integer = 0 To CheckedListBoxControlListadoColaboradores.ItemCount - 1
                ' Item values come from the cod_colab column. A value that cannot convert to
                ' Integer throws here and ends up in the generic Catch.
                Dim cod_colab As Integer = CInt(CheckedListBoxControlListadoColaboradores.GetItemValue(idx))
                ' Every item is overwritten with true or false. Any ticks made before this runs
                ' are replaced by what the database returns.
                CheckedListBoxControlListadoColaboradores.SetItemChecked(idx,
                                                                         comerciales_asignados.Contains(cod_colab))
            Next

            ' The count comes from the database list, not from the ticked items. Three assigned
            ' codes with only two of them in the checklist still logs 3.
            registraLogConeccionyAccion(vg_usuario,
                                       $"frmPerfilPresciptivoMedico: Cargados {comerciales_asignados.Count} colaboradores asignados al médico {v_cod_medico_auditoria} en fichero {v_cod_fichero_vigente}")

        Catch ex As BusinessP360Exception
            ' Errors are shown but not rethrown, so Load carries on after a failed marking.
            despliegaAlertaP360yMessageBox(Me,
                                           My.Resources.mensaje_errorEjecucionProceso,
                                           ex.errorP360Mensaje,
                                           String.Empty,
                                           "Error")
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me,
                                           My.Resources.mensaje_errorEjecucionProceso,
                                           $"Error al cargar asignaciones: {LeeExcepcion(ex)}",
                                           String.Empty,
                                           "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Manejador del click en botón "Asignar Médicos a Fichero Vigente"
    ''' Sincroniza los colaboradores seleccionados (marcados) a este médico en el fichero vigente,
    ''' desmarcando automáticamente cualquiera que no esté seleccionado
    ''' </summary>
    Private Sub BarButtonItemAsignarMedicosFicheroVigente_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemAsignarMedicosFicheroVigente.ItemClick
        Try
            ' ---- 1. Validar que existe fichero vigente
            If v_cod_fichero_vigente <= 0 Then
                despliegaAlertaP360yMessageBox(Me,
                                               My.Resources.mensaje_alertaEjecucionProceso,
                                               "No existe un fichero vigente configurado en el sistema. Contacte al administrador.",
                                               String.Empty,
                                               "Alerta")
                Return
            End If

            ' ---- 2. Validar que hay médico auditado
            If String.IsNullOrEmpty(v_cod_medico_auditoria) Then
                despliegaAlertaP360yMessageBox(Me,
                                               My.Resources.mensaje_alertaEjecucionProceso,
                                               "No se ha seleccionado un médico para realizar la asignación al fichero.",
                                               String.Empty,
                                               "Alerta")
                Return
            End If

            ' ---- 3. Obtener lista de colaboradores marcados en el checklistbox
            Dim lista_colaboradores_marcados As New List(Of Integer)
            ' If nothing is ticked, the list stays empty and is still sent on Yes. The
            ' confirmation then shows 0 selected staff.
            For idx As Integer = 0 To CheckedListBoxControlListadoColaboradores.ItemCount - 1
                If CheckedListBoxControlListadoColaboradores.GetItemChecked(idx) Then
                    Dim cod_colab As Integer = CInt(CheckedListBoxControlListadoColaboradores.GetItemValue(idx))
                    lista_colaboradores_marcados.Add(cod_colab)
                End If
            Next

            ' ---- 4. Confirmación con el usuario antes de sincronizar
            Dim msg_confirmacion As String =
                "¿Desea guardar los cambios en la asignación del médico al fichero de visitas?" & vbCrLf & vbCrLf &
                $"• Médico: {v_cod_medico_auditoria}" & vbCrLf &
                $"• Fichero vigente: {v_cod_fichero_vigente}" & vbCrLf &
                $"• Colaboradores seleccionados: {lista_colaboradores_marcados.Count}"

            ' Only Yes saves. Any other answer leaves the database untouched and ends without
            ' feedback.
            Dim resp_confirmacion As Integer = MsgBox(msg_confirmacion, MsgBoxStyle.YesNo, "Confirmar Asignación de Médico a Fichero")

            If resp_confirmacion = MsgBoxResult.Yes Then
                ' ---- 5. Sincronizar asignación en BD
                ' Asigna los marcados, desmarca los no marcados automáticamente
                abrirP360WaitForm("Sincronizando asignación de médico a colaboradores en el fichero vigente...")
                ' Every ticked staff member gets the same frequency, FRECUENCIA_DEFAULT = 1.
                DB_SincronizarAsignacionColaboradoresEnFichero(
                    v_cod_fichero_vigente,
                    v_cod_medico_auditoria,
                    TIPO_VISITADO,
                    FRECUENCIA_DEFAULT,
                    lista_colaboradores_marcados)

                ' ---- 6. Registrar acción en logs
                registraLogConeccionyAccion(vg_usuario,
                    $"frmPerfilPresciptivoMedico: Sincronizó asignación de médico {v_cod_medico_auditoria} a {lista_colaboradores_marcados.Count} colaborador(es) en fichero vigente {v_cod_fichero_vigente}")

                ' ---- 7. Mostrar éxito
                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me,
                                               My.Resources.mensaje_procesamientoCorrecto,
                                               $"La asignación del médico a los colaboradores se ha sincronizado correctamente.{vbCrLf}Colaboradores asignados: {lista_colaboradores_marcados.Count}",
                                               String.Empty,
                                               "Informacion")
            End If

        Catch ex As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me,
                                           My.Resources.mensaje_errorEjecucionProceso,
                                           ex.errorP360Mensaje,
                                           String.Empty,
                                           "Error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me,
                                           My.Resources.mensaje_errorEjecucionProceso,
                                           LeeExcepcion(ex),
                                           String.Empty,
                                           "Error")
        Finally
            ' Finally also runs after the early returns and after a No answer, when no wait form
            ' was opened. On errors it runs right after the Catch has already closed it.
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Evento que se desencadena cuando se redimensiona el formulario
    ''' </summary>
    Private Sub frmPerfilPresciptivoMedico_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' This relies on the controls registered by FindAllControls in Load step 2.
        oRedimensionarP360.ResizeAllControls(Me)
    End Sub

    ''' <summary>
    ''' Evento que se desencadena cuando inicia la carga del formulario
    ''' </summary>
    Private Async Sub frmPerfilPresciptivoMedico_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The Fill below sits inside this Try, so a failure while loading the staff list is
        ' handled by this handler. The list must be filled before step 4, because marking walks
        ' its items.
        Try
            ' ---- 1. Cargar colaboradores desde BD
            V_PanelFuerzaVentasTableAdapter.Fill(Me.DS_V_PanelFuerzaVentas.V_PanelFuerzaVentas)

            ' ---- 2. Registrar todos los controles del formulario para su redimensionado
            oRedimensionarP360.FindAllControls(Me)

            ' ---- 4. MARCACIÓN inicial: Carga los Comerciales asignados a ESTE médico
            If v_cod_fichero_vigente > 0 AndAlso Not String.IsNullOrEmpty(v_cod_medico_auditoria) Then
                ' The same conditions are checked again inside the method. Testing them here
                ' avoids writing the "nothing to load" log entries on every plain open.
                CargarYMarcarColaboradoresAsignados()
            End If

            ' ---- 3. Cargar el Dashboard principal del perfil prescriptivo
            ' Filtro: p_cod_colab = 9999 (acepta visibilidad a todos los Comerciales, incluyendo 9999 admin)
            Dim filtros_dashboard As New Generic.Dictionary(Of String, Object)
            filtros_dashboard.Add("p_cod_colab", "9999")        ' Acceso total de coordinadores, administradores, etc.
            ' Marking runs before the dashboard loads, so a failed dashboard load does not leave
            ' the checklist without ticks.
            Await MyDashboardViewer.CargarDashboardAsync(DASHBOARD_URL, filtros_dashboard)

        Catch ex As Exception
            cerrarP360WaitForm()
            registraLogConeccionyAccion(vg_usuario,
                                       $"frmPerfilPresciptivoMedico: ERROR CRÍTICO: {ex.Message}")
            despliegaAlertaP360(Me,
                                My.Resources.mensaje_errorEjecucionProceso,
                                $"Error de carga: {ex.Message}",
                                String.Empty,
                                My.Resources.error_icon32)
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

#End Region

End Class
