Imports DevExpress.Utils.Menu
Imports DevExpress.Utils.Serializing
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPrinting
Imports Newtonsoft.Json
Imports Seguridad

Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Metodos de Carga Datos"

#Region "Menu Principal"

    ''' <summary>
    ''' The debugger steps over this handler and mnuExit_Click rather than into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarStaticItem4.ItemClick
        'CARGA Y MUESTRA FORMA ACERCA DE
        With New frmAbout()
            .ShowDialog(Me)
            ' A form shown with ShowDialog is hidden, not disposed, when closed, so it is released
            ' here once the dialog returns.
            .Dispose()
        End With
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Close()

    End Sub

#End Region

    ''' <summary>
    ''' Builds the status text from the upper-cased user name, the version resource, the connection
    ''' time and the environment label. It then tags the ribbon caption with
    ''' vg_laboratorio_implementacion.
    ''' </summary>
    Private Sub toolBarLoginInformation()

        Try

            'SETEAMOS EL ESTATUS DEL PROGRAMA QUE SE MIRA EN EL LOGIN
            Dim strAmbienteConectado As String = String.Empty

            ' The flag only chooses the environment label appended to the status text.
            If vg_ambiente_produccion_conectar Then
                strAmbienteConectado = "Ambiente Productivo"
            Else
                strAmbienteConectado = "Ambiente Pruebas"
            End If

            'SETEAMOS EL TEXTO DEL STATUS BAR
            vg_status_bar_info = CStr(vg_user_info_hash_table.Item("UserName")).ToUpper & " - Vers.: " & My.Resources.versionPharma360 & " -> Conn.: " & Date.Now.ToString("dd \de MMMM \del yyyy hh:mm:ss tt") &
            " " & strAmbienteConectado


            ' A missing or null "UserName" entry makes ToUpper throw, and then this line is
            ' skipped. The date format escapes d so "de" and "del" print literally. The result is
            ' a two-digit day, the month name from the current culture and a 12-hour time with the
            ' AM/PM designator.
            Me.BarStaticItemStatusConeccionP360.Caption = vg_status_bar_info

            ' Appends to the current caption, so every call adds another bracketed suffix.
            Me.RibbonControl1.ApplicationCaption = Me.RibbonControl1.ApplicationCaption & " [" & vg_laboratorio_implementacion & "]"

        Catch ex As Exception

            ' Only the variable gets this text; the status bar caption keeps whatever it showed
            ' before.
            vg_status_bar_info = "Revisar parametros no válidos cargados en el toolbar"

        End Try

    End Sub

#End Region

#Region "Metodos de Recarga Datos"

#End Region

#Region "Ventas Facturadas Route to Market"

    ''' <summary>
    ''' Despite its name this handles btnVisualiza. The wait form opens before the permission check.
    ''' It is closed in the Try, the Catch and the Finally, so cerrarP360WaitForm must tolerate
    ''' being called when no wait form is open.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVisualiza.Click

        Try

            'MOSTRAMOS LA FORMA DE ESPERA
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                ' Show is non-modal, so the handler returns at once and the wait form closes while
                ' the viewer stays open.
                CType(frmVisualizadorReportesCrystalReports, Form).Show()

            Else
                'NO TENEMOS LOS PRIVILEGIOS PARA ACCEDER AL MODULO
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If

            'CERRAMOS LA FORMA DE ESPERA
            cerrarP360WaitForm()

        Catch ex As Exception

            'CERRAMOS LA FORMA DE ESPERA
            cerrarP360WaitForm()

            'DEPLEGAMOS EL MENSAJE INDICANDO QUE INGRESE A LA FORMA
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally

            'CERRAMOS LA FORMA DE ESPERA
            cerrarP360WaitForm()

        End Try

    End Sub

    Private Sub SeteaReporte_CuboHistoricoRotacion()

        Try


            Me.Focus()

            ' BeginUpdate suspends relayout so the field moves below apply in one pass. EndUpdate
            ' in Finally releases the grid even when a step throws.
            PivotGridControl_RotacionFACT.BeginUpdate()

            'LIMPIAMOS CAMPOS SELECCIONADOS
            For Each fieldHistoricoRotacion_ As PivotGridField In PivotGridControl_RotacionFACT.Fields
                ' Data-area fields (the measures) stay where they are and every other field drops
                ' to the filter area. This clears the previous layout before the selected case
                ' places its columns. Unlike the sales cube, which hides them, these fields still
                ' show as filter headers.
                If Not fieldHistoricoRotacion_.Area = PivotArea.DataArea Then
                    fieldHistoricoRotacion_.Area = PivotArea.FilterArea
                End If
            Next


            'TIPO DE REPORTE Y REESTABLECEMOS LOS CAMPOS CORRESPONDIENTES A VERTICAL (COLUMNAS)
            Select Case rgReportFACTRotacion.SelectedIndex

                ' The second argument is the nesting depth in the column area, with 0 as the
                ' outermost group. Here the order is LINEA, Distribuidor, POBLACION, PRODUCTO,
                ' PRESENTACION.
                Case 0
                    'REPORTE FACT POR: LINEA-REGION-POB-PROD-PRESENT (VISTA)

                    fieldFactRotacion_LINEA.SetAreaPosition(PivotArea.ColumnArea, 0)

                    fieldFactRotacion_Distribuidor.SetAreaPosition(PivotArea.ColumnArea, 1)

                    fieldFactRotacion_POBLACION.SetAreaPosition(PivotArea.ColumnArea, 2)
                    fieldFactRotacion_PRODUCTO.SetAreaPosition(PivotArea.ColumnArea, 3)
                    fieldFactRotacion_PRESENTACION.SetAreaPosition(PivotArea.ColumnArea, 4)

                ' Same as case 0 except that REGION replaces LINEA as the outer group.
                Case 1

                    'REPORTE FACT POR: Region-Representante-poblac-LINEAQUEAPOYA-SEGMENTOQUEAPOYA-Linea-Prod-Presentacion

                    fieldFactRotacion_REGION.SetAreaPosition(PivotArea.ColumnArea, 0)

                    fieldFactRotacion_Distribuidor.SetAreaPosition(PivotArea.ColumnArea, 1)

                    fieldFactRotacion_POBLACION.SetAreaPosition(PivotArea.ColumnArea, 2)
                    fieldFactRotacion_PRODUCTO.SetAreaPosition(PivotArea.ColumnArea, 3)
                    fieldFactRotacion_PRESENTACION.SetAreaPosition(PivotArea.ColumnArea, 4)


                ' Four levels starting at REPRESENTANTE, with no supervisor or distributor level.
                Case 2

                    'REPORTE FACT POR: Supervisor-Representante-poblac-Linea-Producto-Presentacion

                    fieldFactRotacion_REPRESENTANTE.SetAreaPosition(PivotArea.ColumnArea, 0)

                    fieldFactRotacion_POBLACION.SetAreaPosition(PivotArea.ColumnArea, 1)
                    fieldFactRotacion_PRODUCTO.SetAreaPosition(PivotArea.ColumnArea, 2)
                    fieldFactRotacion_PRESENTACION.SetAreaPosition(PivotArea.ColumnArea, 3)

                ' SUPERVISOR, REPRESENTANTE, POBLACION, PRODUCTO; this layout has no PRESENTACION
                ' level.
                Case 3

                    fieldFactRotacion_SUPERVISOR.SetAreaPosition(PivotArea.ColumnArea, 0)

                    fieldFactRotacion_REPRESENTANTE.SetAreaPosition(PivotArea.ColumnArea, 1)

                    fieldFactRotacion_POBLACION.SetAreaPosition(PivotArea.ColumnArea, 2)
                    fieldFactRotacion_PRODUCTO.SetAreaPosition(PivotArea.ColumnArea, 3)

                ' Six levels, with the two supporting line and segment fields between POBLACION
                ' and REPRESENTANTE.
                Case 4

                    'REPORTE FACT POR: LINEA-SEGMENTOQUEAPOYA-Region-Representante-poblac-LINEAQUEAPOYA-SEGMENTOQUEAPOYA-UNIDADESVTA-Linea-Prod-Presentacion


                    fieldFactRotacion_LINEA.SetAreaPosition(PivotArea.ColumnArea, 0)

                    fieldFactRotacion_PRODUCTO.SetAreaPosition(PivotArea.ColumnArea, 1)

                    fieldFactRotacion_POBLACION.SetAreaPosition(PivotArea.ColumnArea, 2)

                    fieldFactRotacion_LINEAQUEAPOYA.SetAreaPosition(PivotArea.ColumnArea, 3)
                    fieldFactRotacion_SEGMENTOQUEAPOYA.SetAreaPosition(PivotArea.ColumnArea, 4)

                    fieldFactRotacion_REPRESENTANTE.SetAreaPosition(PivotArea.ColumnArea, 5)



                ' No fields are placed, so the column area stays empty and every non-data field
                ' remains in the filter area.
                Case 5

            End Select

            'HABILITAMOS EL MODO DE CUBO PARA MANIPULAR LA INFORMACION EN MODO VISUAL

            HabilitaModoCuboInformacionBI(PivotGridControl_RotacionFACT)

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            PivotGridControl_RotacionFACT.EndUpdate()
        End Try

    End Sub

    Private Sub SeteaReporte_CuboHistoricoVentas()

        Try

            Me.Focus()

            ' Same batching as the rotation cube; EndUpdate in Finally runs on every path.
            PivotGridControl_VentasFACT.BeginUpdate()

            'LIMPIAMOS CAMPOS SELECCIONADOS
            For Each fieldHistoricoVentas As PivotGridField In PivotGridControl_VentasFACT.Fields
                ' Only these seven fields stay visible. The match is on the exact Name string, so
                ' renaming any of them in the designer hides it along with the rest.
                If Not (fieldHistoricoVentas.Name.ToString.Equals("fieldFactVentas_UNIDADESPLAN") _
                        Or fieldHistoricoVentas.Name.ToString.Equals("fieldFactVentas_UNIDADESVTA") _
                            Or fieldHistoricoVentas.Name.ToString.Equals("fieldFactVentas_CUMPLIMIENTOUNIDADES") _
                            Or fieldHistoricoVentas.Name.ToString.Equals("fieldFactVentas_PLAN") _
                                Or fieldHistoricoVentas.Name.ToString.Equals("fieldFactVentas_VENTA") _
                                    Or fieldHistoricoVentas.Name.ToString.Equals("fieldFactVentas_CUMPLIMIENTOVALORES") _
                                        Or fieldHistoricoVentas.Name.ToString.Equals("fieldFactVentas_KPIVALORES")) Then
                    fieldHistoricoVentas.Visible = False
                Else
                    fieldHistoricoVentas.Visible = True
                End If
            Next

            'TIPO DE REPORTE Y REESTABLECEMOS LOS CAMPOS CORRESPONDIENTES A VERTICAL (COLUMNAS)
            Select Case rgReportFACTVentas.SelectedIndex

                ' Same column order as rotation case 0, with CLIENTE in place of Distribuidor.
                Case 0
                    'REPORTE FACT POR: LINEA-REGION-POB-PROD-PRESENT (VISTA)

                    fieldFactVentas_LINEA.SetAreaPosition(PivotArea.ColumnArea, 0)

                    fieldFactVentas_CLIENTE.SetAreaPosition(PivotArea.ColumnArea, 1)

                    fieldFactVentas_POBLACION.SetAreaPosition(PivotArea.ColumnArea, 2)
                    fieldFactVentas_PRODUCTO.SetAreaPosition(PivotArea.ColumnArea, 3)
                    fieldFactVentas_PRESENTACION.SetAreaPosition(PivotArea.ColumnArea, 4)

                Case 1

                    'REPORTE FACT POR: Region-Representante-poblac-LINEAQUEAPOYA-SEGMENTOQUEAPOYA-Linea-Prod-Presentacion

                    fieldFactVentas_REGION.SetAreaPosition(PivotArea.ColumnArea, 0)

                    fieldFactVentas_CLIENTE.SetAreaPosition(PivotArea.ColumnArea, 1)

                    fieldFactVentas_POBLACION.SetAreaPosition(PivotArea.ColumnArea, 2)
                    fieldFactVentas_PRODUCTO.SetAreaPosition(PivotArea.ColumnArea, 3)
                    fieldFactVentas_PRESENTACION.SetAreaPosition(PivotArea.ColumnArea, 4)


                Case 2

                    'REPORTE FACT POR: Supervisor-Representante-poblac-Linea-Producto-Presentacion

                    fieldFactVentas_REPRESENTANTE.SetAreaPosition(PivotArea.ColumnArea, 0)

                    fieldFactVentas_POBLACION.SetAreaPosition(PivotArea.ColumnArea, 1)
                    fieldFactVentas_PRODUCTO.SetAreaPosition(PivotArea.ColumnArea, 2)
                    fieldFactVentas_PRESENTACION.SetAreaPosition(PivotArea.ColumnArea, 3)

                ' Like rotation case 3, this layout stops at PRODUCTO.
                Case 3

                    fieldFactVentas_SUPERVISOR.SetAreaPosition(PivotArea.ColumnArea, 0)

                    fieldFactVentas_REPRESENTANTE.SetAreaPosition(PivotArea.ColumnArea, 1)

                    fieldFactVentas_POBLACION.SetAreaPosition(PivotArea.ColumnArea, 2)
                    fieldFactVentas_PRODUCTO.SetAreaPosition(PivotArea.ColumnArea, 3)

                Case 4

                    'REPORTE FACT POR: LINEA-SEGMENTOQUEAPOYA-Region-Representante-poblac-LINEAQUEAPOYA-SEGMENTOQUEAPOYA-UNIDADESVTA-Linea-Prod-Presentacion


                    fieldFactVentas_LINEA.SetAreaPosition(PivotArea.ColumnArea, 0)

                    fieldFactVentas_PRODUCTO.SetAreaPosition(PivotArea.ColumnArea, 1)

                    fieldFactVentas_POBLACION.SetAreaPosition(PivotArea.ColumnArea, 2)

                    fieldFactVentas_LINEAQUEAPOYA.SetAreaPosition(PivotArea.ColumnArea, 3)
                    fieldFactVentas_SEGMENTOQUEAPOYA.SetAreaPosition(PivotArea.ColumnArea, 4)

                    fieldFactVentas_REPRESENTANTE.SetAreaPosition(PivotArea.ColumnArea, 5)


                Case 5

                    ' Hides every field, including the seven measures kept above, so this report
                    ' type shows an empty grid.
                    For Each fieldHistoricoVentas As PivotGridField In PivotGridControl_VentasFACT.Fields
                        fieldHistoricoVentas.Visible = False
                    Next

            End Select

            'HABILITAMOS EL MODO DE CUBO PARA MANIPULAR LA INFORMACION EN MODO VISUAL

            HabilitaModoCuboInformacionBI(PivotGridControl_VentasFACT)

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            PivotGridControl_VentasFACT.EndUpdate()
        End Try

    End Sub

#End Region

#Region "Impresion de Pivot"

    ''' <summary>
    ''' Prints the given pivot, or shows an alert and returns when the printing library is
    ''' unavailable. Any exception thrown by Print is caught and shown in an error alert.
    ''' </summary>
    Public Sub PrintPivotGrid(ByVal pivotGrid As PivotGridControl)

        Try

            'COMPROBAMOS QUE GRID(PIVOT) TENGA LIBRERIAS PARA IMPRIMIR
            If pivotGrid.IsPrintingAvailable = False Then


                'DEPLEGAMOS MENSAJE DE ALERTA
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, "La librería para imprimir no está disponible", String.Empty, "Alerta")

                Return

            End If

            'SE ENVIA A IMPRIMIR
            pivotGrid.Print()

        Catch exp As Exception

            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(exp), String.Empty, "Error")

        End Try

    End Sub

#End Region

#Region "Poblacion x Representantes"

    ''' <summary>
    ''' Handles AdminPoblacxRepresentantes. It uses the same wait form and permission gate as
    ''' btnRefresh_Click and opens frmColaboradoresxPoblacion.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AdminPoblacxRepresentantes.Click

        Try

            'MOSTRAMOS LA FORMA DE ESPERA
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                frmColaboradoresxPoblacion.Show()

            Else
                'NO TENEMOS LOS PRIVILEGIOS PARA ACCEDER AL MODULO
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If

            'CERRAMOS LA FORMA DE ESPERA
            cerrarP360WaitForm()

        Catch ex As Exception

            'CERRAMOS LA FORMA DE ESPERA
            cerrarP360WaitForm()

            'DEPLEGAMOS EL MENSAJE INDICANDO QUE INGRESE A LA FORMA
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally

            'CERRAMOS LA FORMA DE ESPERA
            cerrarP360WaitForm()

        End Try

    End Sub

#End Region

#Region "Control Historico Rotacion FACT"

    Private Sub btnRefreshFechasFact_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Try

            ' Permission is checked before the wait form opens, so a denied user sees only the
            ' alert.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                'MOSTRAMOS LA FORMA DE ESPERA
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)


                ' The Fill below runs on the UI thread, so the form stays blocked until the query
                ' returns; the wait form covers that time.
                Me.Focus()

                'LLENAMOS EL COMBO DE FECHAS DEL CUBO
                Me.ROTACION_FACTableAdapter.Fill(Me.DS_fechasDistintas_ROTACION_FACT.VENTAS_FAC)

                'CERRAMOS LA FORMA DE ESPERA
                cerrarP360WaitForm()

            Else
                'NO TENEMOS LOS PRIVILEGIOS PARA ACCEDER AL MODULO
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If

        Catch ex As Exception

            cerrarP360WaitForm()
            'DEPLEGAMOS MENSAJE DE ERROR INDICANDO QUE SE PRESENTO UNA EXCEPCION [My.Resources.mensaje_errorEjecucionProceso]
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally

            'CERRAMOS LA FORMA DE ESPERA
            cerrarP360WaitForm()

        End Try

    End Sub

    ''' <summary>
    ''' This and btnImprimeVF_CheckedChanged both print PivotGridControl_RotacionFACT after the same
    ''' permission check, and neither opens a wait form.
    ''' </summary>
    Private Sub CheckButton1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                VisualizaeImprimePivots(PivotGridControl_RotacionFACT)

            Else
                'NO TENEMOS LOS PRIVILEGIOS PARA ACCEDER AL MODULO
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If

        Catch ex As Exception
            'DEPLEGAMOS EL MENSAJE INDICANDO QUE INGRESE A LA FORMA
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try

    End Sub

    Private Sub btnImprimeVF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                VisualizaeImprimePivots(PivotGridControl_RotacionFACT)

            Else
                'NO TENEMOS LOS PRIVILEGIOS PARA ACCEDER AL MODULO
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If

        Catch ex As Exception

            'DEPLEGAMOS EL MENSAJE INDICANDO QUE INGRESE A LA FORMA
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        End Try

    End Sub

    ''' <summary>
    ''' The fixed relative file name puts the PDF in the current working directory and overwrites
    ''' the previous export. There is no Try here, so an export or launch failure propagates out of
    ''' the handler.
    ''' </summary>
    Private Sub btnExportaVF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'EXPORTAMOS NUESTRO PIVOT A PDF
        PivotGridControl_RotacionFACT.ExportToPdf("DataReservadaEmpresa.pdf")
        ejecutaExportacion()

    End Sub

    ''' <summary>
    ''' Opens the exported PDF with AcroRd32.exe, which has to be resolvable on this machine or
    ''' Start throws a Win32Exception. The argument is a relative name, so the reader resolves it
    ''' against the working directory inherited from this process. That is the same directory
    ''' ExportToPdf wrote to.
    ''' </summary>
    Private Sub ejecutaExportacion()

        Using myProcessXLS As New System.Diagnostics.Process
            myProcessXLS.StartInfo.FileName = "AcroRd32.exe"
            myProcessXLS.StartInfo.Arguments = "DataReservadaEmpresa.pdf"
            myProcessXLS.Start()
        End Using

    End Sub

#End Region

#Region "Pronosticos y Planeacion"

#Region "Plan - MES/MES+1"

    ''' <summary>
    ''' Uses the same file name as the rotation export, so either export replaces the other's file.
    ''' </summary>
    Private Sub btnExportaPDFPlan_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'EXPORTAMOS NUESTRO PIVOT A PDF
        PivotGridControl_Plan.ExportToPdf("DataReservadaEmpresa.pdf")
        ejecutaExportacion()

    End Sub
    Private Sub btnRefrescarPlan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefrescarPlan.Click

        Try

            'MOSTRAMOS LA FORMA DE ESPERA
            abrirP360WaitForm("Procesando información Plan 'Mes'' y 'Mes + 1'...")
            ' The Fill below is synchronous, so the wait form stays up for the whole query.
            Me.Focus()

            'LLENAMOS EL COMBO DE FECHAS DEL CUBO
            Me.V_PLAN_SIGUIENTE_MESTableAdapter.Fill(Me.DS_V_PLAN_SIGUIENTE_MES.V_PLAN_SIGUIENTE_MES)

            'CERRAMOS LA FORMA DE ESPERA
            cerrarP360WaitForm()

        Catch ex As Exception

            cerrarP360WaitForm()
            'DEPLEGAMOS MENSAJE DE ERROR INDICANDO QUE SE PRESENTO UNA EXCEPCION [My.Resources.mensaje_errorEjecucionProceso]
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally

            'CERRAMOS LA FORMA DE ESPERA
            cerrarP360WaitForm()

        End Try

    End Sub

#End Region

#Region "Plan - Subproceso x Segmento"

    'CARGA Y MUESTRA FORMA
    Private Sub AdminFVentasbtnClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdminFVentas_btn.Click

        Try

            'MOSTRAMOS LA FORMA DE ESPERA
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            ' Same gate as the other screen openers; this one opens frmColaboradoresxSegmento.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                frmColaboradoresxSegmento.Show()

            Else
                'NO TENEMOS LOS PRIVILEGIOS PARA ACCEDER AL MODULO
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If

            'CERRAMOS LA FORMA DE ESPERA
            cerrarP360WaitForm()

        Catch ex As Exception

            'CERRAMOS LA FORMA DE ESPERA
            cerrarP360WaitForm()

            'DEPLEGAMOS EL MENSAJE INDICANDO QUE INGRESE A LA FORMA
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally

            'CERRAMOS LA FORMA DE ESPERA
            cerrarP360WaitForm()

        End Try

    End Sub

    'CARGA Y MUESTRA FORMA
    Private Sub AdminPoblacxRepresentantes_btnClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Same body as Button5_Click but without a Handles clause.
        Try

            'MOSTRAMOS LA FORMA DE ESPERA
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                frmColaboradoresxPoblacion.Show()

            Else
                'NO TENEMOS LOS PRIVILEGIOS PARA ACCEDER AL MODULO
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If

            'CERRAMOS LA FORMA DE ESPERA
            cerrarP360WaitForm()

        Catch ex As Exception

            'CERRAMOS LA FORMA DE ESPERA
            cerrarP360WaitForm()

            'DEPLEGAMOS EL MENSAJE INDICANDO QUE INGRESE A LA FORMA
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally

            'CERRAMOS LA FORMA DE ESPERA
            cerrarP360WaitForm()

        End Try

    End Sub

#End Region

#Region "Planes x MES Ventas First SEGMENTOS COMPETITIVOS - SEGMENTACIÓN Y PRONÓSTICOS SellOUT"

    'LLENA COMBO VERSIONES DE SEGMENTACION / PRONOSTICO POR EQUIPOS VENDEDORES - SELL OUT
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try

            ' Fills cmbVersionSegmentosCompetitivosFuerzaVentas_SellOut with full-date versions
            ' read from the object named in the second argument. Permission is checked before the
            ' wait form opens.
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                'MOSTRAMOS LA FORMA DE ESPERA
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()


                'SELECCIONAMOS FECHAS DE PRONOSTICOS
                LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(cmbVersionSegmentosCompetitivosFuerzaVentas_SellOut, "ddd.T_SEGMENTOSXCOLABORADOR")


                'CERRAMOS LA FORMA DE ESPERA
                cerrarP360WaitForm()

            Else
                'NO TENEMOS LOS PRIVILEGIOS PARA ACCEDER AL MODULO
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If

        Catch ex As Exception

            'CERRAMOS LA FORMA DE ESPERA
            cerrarP360WaitForm()

            'DEPLEGAMOS EL MENSAJE INDICANDO QUE INGRESE A LA FORMA
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally

            'CERRAMOS LA FORMA DE ESPERA
            cerrarP360WaitForm()

        End Try

    End Sub


#End Region

#End Region

End Class
