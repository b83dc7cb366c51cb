''' <summary>
''' Shows a doctor's prescriptive profile and edits which sales collaborators are assigned to that
''' doctor in the current visit file. The public Show overload validates the doctor code, fills the
''' ribbon header from the doctor's data row, and stores the doctor code and current file code in
''' form fields before the form is first displayed. The Load handler then reads those fields to tick
''' the collaborators already assigned, and loads a dashboard with the doctor code as a parameter.
''' The ribbon button writes the ticked collaborators back through a synchronisation call. Every
''' step reports failures through the shared P360 alert routines.
''' </summary>
Public Class frmPerfilPrescriptivoMedico

#Region " --- C O N S T A N T E S   D E   D A S H B O A R D ---"

    ' Archivo de src/Dashboards copiado junto al ejecutable (ruta relativa a la carpeta del programa).
    Private Const DASHBOARD_URL As String = _
        "Dashboards/dashboardPerfilPrescriptivo.xml"

#End Region

    ''' <summary>
    ''' Single resize helper for the form: Load registers the controls with it, and the Resize
    ''' handler passes the form to it on every resize.
    ''' </summary>
    Dim oRedimensionarP360 As New Module_ClasesP360.RedimensionarP360()
    ' Variables a nivel de formulario
    Dim v_cod_medico_auditoria As String = String.Empty
    ''' <summary>
    ''' Stays 0 until Show copies the global current-file code; any value of 0 or less makes both
    ''' the marking step and the save button stop early.
    ''' </summary>
    Dim v_cod_fichero_vigente As Integer = 0

#Region " --- C O N S T A N T E S ---"
    ''' <summary>
    ''' Visited-entity type sent to both the read and the synchronisation calls, so assignments are
    ''' read and written under the same key.
    ''' </summary>
    Private Const TIPO_VISITADO As String = "medico"
    ''' <summary>
    ''' Visit frequency passed with every synchronisation; the form offers no way to change it.
    ''' </summary>
    Private Const FRECUENCIA_DEFAULT As Integer = 1
#End Region

    ' ========================================================================
    ' MÉTODO PÚBLICO SHOW - Recibe el código de médico desde frmSeleccioneMedicos
    ' ========================================================================
    Public Overloads Sub Show(ByVal p_cod_medico_auditoria As String, ByVal p_nombre_medico_auditoria As String)
        ' A blank, empty or Nothing code shows an alert and returns before any lookup, so the form
        ' is never displayed without a doctor.
        Try
            If String.IsNullOrWhiteSpace(p_cod_medico_auditoria) Then
                Module_rutinasGlobalesPharma360.despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, _
                    "Debe seleccionar un médico antes de acceder al perfil prescriptivo.", _
                    String.Empty, "Alerta")
                Return
            End If

            ' The code is trimmed here and again when stored, so the lookup and later calls all
            ' use the same value.
            Dim infoMedico As DataRow = Module_CapaAccesoDatos.DB_ObtenerInfoGeneralMedico(p_cod_medico_auditoria.Trim())

            ' The row may be Nothing; the header method then falls back to placeholder texts for
            ' specialty and address.
            formateaCabeceraInfoMedico(p_nombre_medico_auditoria, infoMedico)

            ' Guardamos el contexto para poder usarlo en CargarYMarcarColaboradoresAsignados y
            ' en BarButtonItemAsignarMedicosFicheroVigente_ItemClick
            v_cod_medico_auditoria = p_cod_medico_auditoria.Trim()
            ' Copied once, at display time; later changes to the global value do not reach this
            ' form.
            v_cod_fichero_vigente = Module_VariablesGlobalesP360.vg_codigo_fichero_medico_version_vigente

            ' Both fields must be set before this call, because the first Show raises Load, which
            ' reads them to mark assignments and build dashboard parameters.
            MyBase.Show()
            ' Lets pending window messages run so the form paints before control returns to the
            ' caller.
            System.Windows.Forms.Application.DoEvents()
        Catch ex As Module_rutinasGlobalesPharma360.BusinessP360Exception
            ' Business exceptions show their own message text; any other exception is shown
            ' through LeeExcepcion.
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            Module_rutinasGlobalesPharma360.despliegaAlertaP360yMessageBox(Me, _
                My.Resources.mensaje_alertaEjecucionProceso, _
                ex.errorP360Mensaje, _
                String.Empty, "Error")
        Catch ex As Exception
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            Module_rutinasGlobalesPharma360.despliegaAlertaP360yMessageBox(Me, _
                My.Resources.mensaje_errorEjecucionProceso, _
                Module_rutinasGlobalesPharma360.LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub

    Private Sub formateaCabeceraInfoMedico(ByVal p_nombre_medico As String, ByVal infoMedico As DataRow)
        ' Formateamos datos con fallbacks para valores nulos o vacíos
        Dim nombreDisplay As String = If(String.IsNullOrWhiteSpace(p_nombre_medico), "Médico sin nombre registrado", p_nombre_medico.Trim())
        ' A DBNull value turns into an empty string through ToString, so it gets the same fallback
        ' as a blank value; for example, a DBNull specialty shows "Sin especialidad registrada".
        Dim especialidadDisplay As String = If(infoMedico IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(infoMedico("especialidad").ToString()), infoMedico("especialidad").ToString().Trim(), "Sin especialidad registrada")
        Dim direccionDisplay As String = If(infoMedico IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(infoMedico("direccion").ToString()), infoMedico("direccion").ToString().Trim(), "Sin dirección registrada")

        ' Asignamos los valores a los controles del ribbon
        ' Nombre del médico - Negrita, grande, con color de acento
        BarStaticItemMedicoNombre.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        ' The name is placed inside DevExpress HTML-style tags, which take effect only because
        ' AllowHtmlText is enabled on the line before.
        BarStaticItemMedicoNombre.Caption = "<b><size=11><color=#1E3C72>" & nombreDisplay & "</color></size></b>"

        ' Especialidad - Tamaño mediano
        BarStaticItemMedicoEspecialidad.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        BarStaticItemMedicoEspecialidad.Caption = "<size=9><color=#505050>" & especialidadDisplay & "</color></size>"

        ' Dirección - Más pequeña, color sutil
        BarStaticItemMedicoDireccion.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        ' Same pattern as the other two captions, with a smaller size, a lighter colour and a pin
        ' prefix before the address.
        BarStaticItemMedicoDireccion.Caption = "<size=8><color=#888888>📍 " & direccionDisplay & "</color></size>"
    End Sub

    ' ========================================================================
    ' SUB PARA CARGAR Y MARCAR COLABORADORES ASIGNADOS AL MÉDICO
    ' ========================================================================
    ' Carga los colaboradores que han sido previamente asignados a un médico
    ' en el fichero vigente y marca visualmente los checkboxes correspondientes
    ' en el CheckedListBoxControlListadoColaboradores.
    '
    ' Este procedimiento:
    ' 1. Llama a la función que retorna la lista de códigos de colaboradores
    '    asignados al médico en el fichero vigente
    ' 2. Itera sobre todos los items del CheckedListBoxControl
    ' 3. Marca automáticamente los checkboxes de los colaboradores asignados
    ' ========================================================================
    Private Sub CargarYMarcarColaboradoresAsignados()
        Try
            ' Validar la información necesaria
            If v_cod_fichero_vigente <= 0 Then
                ' Missing context is only written to the log, not shown to the user, because this
                ' runs during Load and must not interrupt opening the form.
                Module_CapaAccesoDatos.registraLogConeccionyAccion(Module_VariablesGlobalesP360.vg_usuario,
                    "frmPerfilPresciptivoMedico: No hay fichero vigente configurado para cargar asignaciones.")
                Exit Sub
            End If

            If String.IsNullOrEmpty(v_cod_medico_auditoria) Then
                Module_CapaAccesoDatos.registraLogConeccionyAccion(Module_VariablesGlobalesP360.vg_usuario,
                    "frmPerfilPresciptivoMedico: No hay médico seleccionado para cargar asignaciones.")
                Exit Sub
            End If

            ' Obtener lista de colaboradores asignados
            Dim listaCodigosColaboradoresAsignados As System.Collections.Generic.List(Of Integer) =
                Module_CapaAccesoDatos.DB_ObtenerColaboradoresAsignadosEnFichero(
                    v_cod_fichero_vigente,
                    v_cod_medico_auditoria,
                    TIPO_VISITADO
                )

            ' Recorrer todos los items del CheckedListBoxControl y marcar los que están asignados
            For i As Integer = 0 To CheckedListBoxControlListadoColaboradores.ItemCount - 1
                ' Each item value must convert to Integer; a value that does not convert raises an
                ' exception that goes to the general Catch.
                Dim codigoActualColaborador As Integer = CInt(CheckedListBoxControlListadoColaboradores.GetItemValue(i))
                ' Every item is set explicitly, so items not in the list are unticked as well; the
                ' result mirrors the stored assignments instead of adding to the current ticks.
                CheckedListBoxControlListadoColaboradores.SetItemChecked(i, listaCodigosColaboradoresAsignados.Contains(codigoActualColaborador))
            Next

            ' The logged count is the number of codes returned from the database, which can differ
            ' from the number of ticked items if some codes have no matching list item.
            Module_CapaAccesoDatos.registraLogConeccionyAccion(Module_VariablesGlobalesP360.vg_usuario,
                $"frmPerfilPresciptivoMedico: Cargados {listaCodigosColaboradoresAsignados.Count} colaboradores asignados al médico {v_cod_medico_auditoria} en fichero {v_cod_fichero_vigente}")

        Catch ex As Module_rutinasGlobalesPharma360.BusinessP360Exception
            Module_rutinasGlobalesPharma360.despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso,
                ex.errorP360Mensaje, String.Empty, "Error")
        Catch ex As Exception
            Module_rutinasGlobalesPharma360.despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso,
                "Error al cargar asignaciones: " & Module_rutinasGlobalesPharma360.LeeExcepcion(ex),
                String.Empty, "Error")
        End Try
    End Sub

    Private Sub BarButtonItemAsignarMedicosFicheroVigente_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemAsignarMedicosFicheroVigente.ItemClick
        Try
            ' ========================================================================
            ' VALIDACIÓN DE INFORMACIÓN PREVIA
            ' ========================================================================
            If v_cod_fichero_vigente <= 0 Then
                ' Unlike the marking step, these checks alert the user, because the button is a
                ' user action.
                Module_rutinasGlobalesPharma360.despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso,
                    "No existe un fichero vigente configurado en el sistema. Contacte al administrador.",
                    String.Empty, "Alerta")
                Exit Sub
            End If

            If String.IsNullOrEmpty(v_cod_medico_auditoria) Then
                Module_rutinasGlobalesPharma360.despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso,
                    "No se ha seleccionado un médico para realizar la asignación al fichero.",
                    String.Empty, "Alerta")
                Exit Sub
            End If

            ' ========================================================================
            ' OBTENER COLABORADORES SELECCIONADOS EN EL CHECKED LISTBOX
            ' ========================================================================
            Dim listaCodigosColaboradores As New System.Collections.Generic.List(Of Integer)

            For i As Integer = 0 To CheckedListBoxControlListadoColaboradores.ItemCount - 1
                If CheckedListBoxControlListadoColaboradores.GetItemChecked(i) Then
                    ' Only ticked items are collected; if nothing is ticked the list is empty, and
                    ' an empty list is still sent on confirmation.
                    listaCodigosColaboradores.Add(CInt(CheckedListBoxControlListadoColaboradores.GetItemValue(i)))
                End If
            Next

            ' ========================================================================
            ' MENSAJE DE CONFIRMACIÓN ANTES DE EJECUTAR EL PROCESO
            ' ========================================================================
            Dim mensajeConfirmacion As String = "¿Desea guardar los cambios en la asignación del médico al fichero de visitas?" & vbCrLf & vbCrLf &
                $"• Médico: {v_cod_medico_auditoria}" & vbCrLf &
                $"• Fichero vigente: {v_cod_fichero_vigente}" & vbCrLf &
                $"• Colaboradores seleccionados: {listaCodigosColaboradores.Count}"

            ' Answering No skips the whole block, so nothing is written and no success message
            ' appears.
            Dim respuesta As MsgBoxResult = MsgBox(mensajeConfirmacion, MsgBoxStyle.YesNo, "Confirmar Asignación de Médico a Fichero")

            If respuesta = MsgBoxResult.Yes Then
                ' ========================================================================
                ' EJECUTAR PROCESO DE ACTUALIZACIÓN DE ASIGNACIÓN
                ' ========================================================================
                Module_rutinasGlobalesPharma360.abrirP360WaitForm("Sincronizando asignación de médico a colaboradores en el fichero vigente...")

                ' The full list of ticked codes is sent in one call, together with the file,
                ' doctor, type and frequency; the database side decides what to add or remove.
                Module_CapaAccesoDatos.DB_SincronizarAsignacionColaboradoresEnFichero(
                    v_cod_fichero_vigente,
                    v_cod_medico_auditoria,
                    TIPO_VISITADO,
                    FRECUENCIA_DEFAULT,
                    listaCodigosColaboradores
                )

                Module_CapaAccesoDatos.registraLogConeccionyAccion(Module_VariablesGlobalesP360.vg_usuario,
                    $"frmPerfilPresciptivoMedico: Sincronizó asignación de médico {v_cod_medico_auditoria} a {listaCodigosColaboradores.Count} colaborador(es) en fichero vigente {v_cod_fichero_vigente}")

                ' The wait form is closed before the success alert so the alert is not left
                ' underneath it.
                Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
                Module_rutinasGlobalesPharma360.despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_procesamientoCorrecto,
                    $"La asignación del médico a los colaboradores se ha sincronizado correctamente." & vbCrLf &
                    $"Colaboradores asignados: {listaCodigosColaboradores.Count}",
                    String.Empty, "Informacion")
            End If
        Catch ex As Module_rutinasGlobalesPharma360.BusinessP360Exception
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            Module_rutinasGlobalesPharma360.despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso,
                ex.errorP360Mensaje, String.Empty, "Error")
        Catch ex As Exception
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            Module_rutinasGlobalesPharma360.despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso,
                Module_rutinasGlobalesPharma360.LeeExcepcion(ex),
                String.Empty, "Error")
        Finally
            ' Runs on every path, including the early validation exits and a No answer, so the
            ' wait form is closed even when it was never opened.
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
        End Try
    End Sub

    Private Sub frmPerfilPresciptivoMedico_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        oRedimensionarP360.ResizeAllControls(Me)
    End Sub

    ''' <summary>
    ''' Shadows the base method; awaiting an already-completed task means the method finishes
    ''' synchronously. It sets neither context field, so a Load raised through it sees whatever
    ''' values the fields already hold.
    ''' </summary>
    Public Shadows Async Function ShowAsync() As Threading.Tasks.Task
        MyBase.Show()
        Await Threading.Tasks.Task.CompletedTask
    End Function

    ''' <summary>
    ''' Async Sub event handler: the awaited dashboard load stays inside the Try, so its exceptions
    ''' are still caught here, and the Finally runs only after that await completes.
    ''' </summary>
    Private Async Sub frmPerfilPresciptivoMedico_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Fills the designer-generated table before the marking step; if this throws, marking
            ' and the dashboard are both skipped.
            Me.V_PanelFuerzaVentasTableAdapter.Fill(Me.DS_V_PanelFuerzaVentas.V_PanelFuerzaVentas)
            Me.oRedimensionarP360.FindAllControls(Me)

            ' Cargar y marcar colaboradores asignados si tenemos toda la información necesaria
            If v_cod_fichero_vigente > 0 AndAlso Not String.IsNullOrEmpty(v_cod_medico_auditoria) Then
                ' The same conditions are checked inside the called method; checking here avoids
                ' its log entries when the form was opened without context.
                CargarYMarcarColaboradoresAsignados()
            End If

            ' Parámetros nombrados del dashboard
            Dim dashboardParams As New Dictionary(Of String, Object)
            ' The cut-off date is the period of the last run of the process identified as
            ' "FACT_RX".
            dashboardParams.Add("p_fecha_corte", Module_CapaAccesoDatos.DB_ObtenerPeriodoUltimaEjecucionProceso("FACT_RX"))
            ' The collaborator parameter is always the fixed value 9999, whatever is ticked in the
            ' list.
            dashboardParams.Add("p_cod_colab", 9999)
            ' When the form was shown without a doctor, this passes an empty string.
            dashboardParams.Add("p_cod_medico_auditoria", v_cod_medico_auditoria)
            Await Me.MyDashboardViewer.CargarDashboardAsync(DASHBOARD_URL, dashboardParams)
        Catch ex As Exception
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
            ' Only the exception message is logged and shown; details from inner exceptions are
            ' not included here.
            Module_CapaAccesoDatos.registraLogConeccionyAccion(Module_VariablesGlobalesP360.vg_usuario, _
                "frmPerfilPresciptivoMedico: ERROR CRÍTICO: " & ex.Message)
            Module_AlertasMensajesSistema.despliegaAlertaP360(Me, My.Resources.mensaje_errorEjecucionProceso, _
                "Error de carga: " & ex.Message, String.Empty, My.Resources.error_icon32)
        Finally
            Module_rutinasGlobalesPharma360.cerrarP360WaitForm()
        End Try
    End Sub

End Class
