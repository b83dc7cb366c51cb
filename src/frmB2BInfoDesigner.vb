' Builds a B2B report for a chosen date range and writes it out as four text files. The Generate
' handler reads the two date editors into form fields, checks a permission and calls
' preparaInformacion, which fills a pivot grid and four grids from stored procedures. The Export
' handler names its files from the end date that Generate last stored, so Generate has to run
' before Export. Generate disables its own button, and a change to either date editor enables it
' again.
Imports Seguridad

Public Class frmB2BInfoDesigner
    ''' <summary>
    ''' All four report sections share the same SP_GetB2B table type, so each gets its own dataset
    ''' instance; filling one shared table four times would put every section's rows into a single
    ''' table bound to every grid.
    ''' </summary>
    Dim oDS_SP_GetB2BSELLINDiarias As New DS_SP_GetB2B
    Dim oDS_SP_GetB2B_Productos As New DS_SP_GetB2B
    Dim oDS_SP_GetB2B_Clientes As New DS_SP_GetB2B
    Dim oDS_SP_GetB2B_FuerzaVentas As New DS_SP_GetB2B
    ''' <summary>
    ''' Set only by the Generate handler and read by Export and by the log line; until Generate runs
    ''' they hold the default Date value.
    ''' </summary>
    Private v_fechaInicioReporte As Date = Nothing, v_fechaFinReporte As Date = Nothing
    ''' <summary>
    ''' Load records the form's controls through FindAllControls, and Resize scales them through
    ''' ResizeAllControls, so the record must exist before resizing.
    ''' </summary>
    Private oRedimensionarP360 As New RedimensionarP360

    '###########################################################
    '################# CARGAS GENERALES DEL FORMULARIO #########
    '##########################################################
    Private Sub frmB2BInfoDesigner_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            oRedimensionarP360.FindAllControls(Me)
            ' Logged only if the control scan above did not throw; any failure goes to the error
            ' alert.
            registraLogConeccionyAccion(vg_usuario, "Ingresó a interface B2B InfoDesigner")
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
        End Try
    End Sub


    Private Sub SimpleButtonExportarInformacion_Click(sender As Object, e As EventArgs) Handles SimpleButtonExportarInformacion.Click

        Dim v_path_exportacion As String = String.Empty
        ' This default is replaced by the formatted end date before any file is written, so it
        ' never reaches a file name.
        Dim v_fechaCorte_para_nombrar_archivos As String = "20000101"


        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then
                ' The path is joined directly to the file name with no separator added, so the
                ' stored parameter must end with a directory separator.
                v_path_exportacion = getParametrosSistemaDB(New String() {"PATH_GENERACION_ARCHIVOS_B2B"}).Item("PATH_GENERACION_ARCHIVOS_B2B")


                '###########################################################
                Dim resultUsuario As Integer = MsgBox(My.Resources.mensaje_exportarInformacionB2B, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)

                Me.Focus()
                Me.Validate()

                ' Choosing No does nothing and writes no log entry.
                If resultUsuario = DialogResult.Yes Then

                    ' Gives eight digits in year, month, day order, taken from the last generated
                    ' period, not from the date editors as they stand now.
                    v_fechaCorte_para_nombrar_archivos = Format(v_fechaFinReporte, "yyyyMMdd")

                    '###########################################################
                    '####### EXPORTAR ################
                    GridControlVentasDiarias.ExportToText(v_path_exportacion & "fact_" & vg_laboratorio_implementacion & "_" & v_fechaCorte_para_nombrar_archivos & ".txt")
                    GridControlProductos.ExportToText(v_path_exportacion & "prod_" & vg_laboratorio_implementacion & "_" & v_fechaCorte_para_nombrar_archivos & ".txt")
                    GridControlClientes.ExportToText(v_path_exportacion & "stor_" & vg_laboratorio_implementacion & "_" & v_fechaCorte_para_nombrar_archivos & ".txt")
                    GridControlFuerzaVentas.ExportToText(v_path_exportacion & "srep_" & vg_laboratorio_implementacion & "_" & v_fechaCorte_para_nombrar_archivos & ".txt")
                    '###########################################################

                    '###########################################################
                    registraLogConeccionyAccion(vg_usuario, "Exportó satisfactoriamente información de B2B (Ventas/Productos/Clientes/FFVV)")
                    despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Se ejecutó correctamente la exportación de la información. Examinar: " & v_path_exportacion, String.Empty, "Informacion")
                    '###########################################################

                ElseIf resultUsuario = DialogResult.No Then
                End If
                '###########################################################
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If
        Catch ex As Exception
            ' Export never opens a wait form here; the close calls in Catch and Finally run on
            ' every exit path.
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try



    End Sub

    Private Sub SimpleButtonGenerarInformacion_Click(sender As Object, e As EventArgs) Handles SimpleButtonGenerarInformacion.Click
        Dim v_path_exportacion As String = String.Empty

        Try

            ' If either editor is empty, the alert is shown and the handler exits before the
            ' permission check, so the button stays enabled and the fields keep their earlier
            ' values.
            If Not (String.IsNullOrEmpty(DateEditFechaInicioDatosB2B.Text) Or String.IsNullOrEmpty(DateEditFechaFinDatosB2B.Text)) Then
                ' Text is converted to Date by implicit conversion. If the text cannot be parsed,
                ' the conversion throws and control passes to the error alert before any data is
                ' fetched.
                v_fechaInicioReporte = DateEditFechaInicioDatosB2B.Text
                v_fechaFinReporte = DateEditFechaFinDatosB2B.Text
            Else
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "No has seleccionado la fecha de corte", String.Empty, "Alerta")
                Exit Sub
            End If


            Dim v_fechaInicioReporte_Conversion As Date = v_fechaInicioReporte
            Dim v_fechafinReporte_Conversion As Date = v_fechaFinReporte
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") = True Then

                ' The wait form opens only once permission is granted, and both the Catch and the
                ' Finally close it.
                abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)

                ' preparaInformacion passes any fill error on to the Catch below, so the
                ' message below and the disabling of the button follow only when every fill succeeds.
                preparaInformacion(v_fechaInicioReporte_Conversion, v_fechafinReporte_Conversion)

                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_alertaEjecucionProceso, "Se generó de la información, 'Next >' para seguir proceso :", String.Empty, "Informacion")

            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If


            ' This runs whether or not permission was granted. A change to the start or end date
            ' enables the button again.
            SimpleButtonGenerarInformacion.Enabled = False
            ' Reached in both the permitted and the denied branch, so a denied attempt is logged
            ' with the entered dates too.
            registraLogConeccionyAccion(vg_usuario, "Genera información de B2B, para periodo: Inicio=" & v_fechaInicioReporte & "fin=" & v_fechaFinReporte)
        Catch ex As Exception
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()


        End Try

    End Sub
    ''' <summary>
    ''' Fills five result sets for the same period and user. The sales procedure feeds the
    ''' validation pivot grid, then one adapter is called four times with a section label, each time
    ''' into its own dataset bound to one grid. A failure partway leaves the earlier grids bound to
    ''' fresh data and the later ones unchanged.
    ''' </summary>
    Private Sub preparaInformacion(p_fechaInicioReporte As Date, p_fechaFinReporte As Date)
        Try
            Dim v_fechaInicioReporte As Date = p_fechaInicioReporte
            Dim v_fechafinReporte As Date = p_fechaFinReporte

            '#########################################################################################################################################################
            '####### GENERAR INFORME VENTAS ################
            Me.SP_GetB2BSELLINTableAdapter.Fill(Me.DS_SP_GetB2BSELLIN.SP_GetB2BSELLIN, v_fechaInicioReporte, v_fechafinReporte, vg_usuario)
            '#########################################################################################################################################################
            PivotGridControlValidacionInformacionB2B.DataSource = Me.DS_SP_GetB2BSELLIN.SP_GetB2BSELLIN

            '####### GENERAR INFORME DIARIO ################
            Me.SP_GetB2BTableAdapter.Fill(oDS_SP_GetB2BSELLINDiarias.SP_GetB2B, "VENTAS DIARIAS", v_fechaInicioReporte, v_fechafinReporte, vg_usuario)
            '#########################################################################################################################################################
            GridControlVentasDiarias.DataSource = oDS_SP_GetB2BSELLINDiarias.SP_GetB2B

            '####### GENERAR INFORME PRODUCTOS ################
            Me.SP_GetB2BTableAdapter.Fill(oDS_SP_GetB2B_Productos.SP_GetB2B, "PRODUCTOS", v_fechaInicioReporte, v_fechafinReporte, vg_usuario)
            '#########################################################################################################################################################
            GridControlProductos.DataSource = oDS_SP_GetB2B_Productos.SP_GetB2B

            '####### GENERAR INFORME CLIENTES ################
            Me.SP_GetB2BTableAdapter.Fill(oDS_SP_GetB2B_Clientes.SP_GetB2B, "CLIENTES", v_fechaInicioReporte, v_fechafinReporte, vg_usuario)
            '#########################################################################################################################################################
            GridControlClientes.DataSource = oDS_SP_GetB2B_Clientes.SP_GetB2B

            '####### GENERAR INFORME FUERZA DE VENTAS ################
            Me.SP_GetB2BTableAdapter.Fill(oDS_SP_GetB2B_FuerzaVentas.SP_GetB2B, "FUERZA VENTAS", v_fechaInicioReporte, v_fechafinReporte, vg_usuario)
            GridControlFuerzaVentas.DataSource = oDS_SP_GetB2B_FuerzaVentas.SP_GetB2B
            '#########################################################################################################################################################
        Catch ex As Exception
            ' A bare Throw rethrows the exception with its original stack trace to the Generate
            ' handler's Catch.
            Throw
        End Try
    End Sub


    ''' <summary>
    ''' Both the start and end dates are handled here, so changing either enables the button again.
    ''' </summary>
    Private Sub DateEditFechaCorteB2B_EditValueChanged(sender As Object, e As EventArgs) Handles DateEditFechaInicioDatosB2B.EditValueChanged, DateEditFechaFinDatosB2B.EditValueChanged
        Try

            ' The button is enabled only from here, which allows Generate to run again once a date
            ' changes.
            SimpleButtonGenerarInformacion.Enabled = True
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub

    Private Sub frmB2BInfoDesigner_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Runs on every resize, including any that happen while the form is being shown.
        oRedimensionarP360.ResizeAllControls(Me)
    End Sub

End Class
