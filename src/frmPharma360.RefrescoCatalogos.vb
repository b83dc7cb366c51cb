' Reloads reference data and catalogs for the main ribbon form, prints the item and
' customer-distributor grids, and launches the sell-in redistribution. Most handlers follow the
' same shape: check the "OperadorGeneralSistemaFunc" permission, open the shared wait form, fill
' one or more typed datasets through their table adapters, then close the wait form in both the
' Catch and the Finally. The catalog combos for items, customers and populations all read the
' single t_catalogos table. recargaCatalogosDeTabla replaces only one source table's rows in it,
' and each binding source then filters by table and field name. The redistribution handler parses
' the two period combos into dates, calls a daily or monthly backend routine according to
' RadioGroupTipoVentas, and then refreshes the period combos through
' refrescaInformacionCombosVentasRotacionaDistribuir.
Imports DevExpress.XtraBars.Ribbon

Imports DevExpress.XtraEditors
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraNavBar

Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Imports Seguridad

Partial Public Class frmPharma360
    Inherits RibbonForm


#Region "funciones y rutinas constructor"


    ''' <summary>
    ''' Reloads the population view and the brick dataset, but only for users holding the operator
    ''' permission; other users get a permission alert and no data changes.
    ''' </summary>
    Private Sub btnRefreshBloquesTerritoriales_Click(sender As Object, e As EventArgs) Handles btnRefreshBloquesTerritoriales.Click
        Try

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                'rutinas para cargue de informacion iniciales 
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                Me.Focus()
                Me.V_INTERFASE_POBLACIONTableAdapter1.Fill(Me.PoblacionDataSet.V_INTERFASE_POBLACION)
                Me.T_BRICK_DDDTableAdapter.Fill(Me.DS_T_BRICK_DDD.T_BRICK_DDD)


                cerrarP360WaitForm()

            Else
                ' The alert title and text are looked up through
                ' RetrieveSecurity.DataLayer.GetString, the same call that every permission-denied
                ' branch in this form uses.
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            ' The Finally repeats the close so the wait form is dismissed on every exit path, even
            ' if the Catch's own alert throws.
            cerrarP360WaitForm()

        End Try
    End Sub


    ''' <summary>
    ''' Switching between daily and monthly sales repopulates the sell-in period combo from the
    ''' matching table; any error escaping the refresh is shown as an execution-error alert.
    ''' </summary>
    Private Sub RadioGroupTipoVentas_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroupTipoVentas.SelectedIndexChanged

        Try
            refrescaInformacionCombosVentasRotacionaDistribuir()

        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        End Try
    End Sub
    ''' <summary>
    ''' Repopulates the two period combos used by the redistribution: the rotation combo from the
    ''' "DATA_ROTACION" business process and the sell-in combo from the daily or monthly sales table
    ''' picked by RadioGroupTipoVentas. It is also called after a redistribution finishes, so the
    ''' combos show the periods as they stand after the backend run. It shows its own success alert
    ''' and closes the wait form itself.
    ''' </summary>
    Private Sub refrescaInformacionCombosVentasRotacionaDistribuir()

        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                'rutinas para cargue de informacion iniciales 
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()
                'data rotacion
                LLenaSelector_WinComboBox_FechaAnioMes_DesdeProcesoNegocio(cmbVersionDataSellOut_Redistribucion, "DATA_ROTACION")
                'data ventas sell in
                If RadioGroupTipoVentas.SelectedIndex = 0 Then
                    LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(cmbVersionDataSellIn_Redistribucion, "T_VENTASREAL_DIARIA")

                ElseIf RadioGroupTipoVentas.SelectedIndex = 1 Then
                    LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(cmbVersionDataSellIn_Redistribucion, "T_VENTASREAL")

                End If


                ' Gives the sell-in combo the back color returned by
                ' estableceFocoComponenteCallToActionP360, marking it as the field to fill next.
                cmbVersionDataSellIn_Redistribucion.BackColor = estableceFocoComponenteCallToActionP360()



                despliegaAlertaP360(Me, My.Resources.mensaje_procesamientoCorrecto, My.Resources.mensaje_refrescamientoVentasyRoracionRedistribucion, String.Empty, My.Resources.info_icon32)
                cerrarP360WaitForm()

            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()

        End Try
    End Sub

    ''' <summary>
    ''' Reloads the own-laboratory presentation views, the segments and the item master, and
    ''' rebuilds the item catalog combos. It performs no permission check of its own.
    ''' </summary>
    Private Sub refrescarDatosSKUsPresentaciones()

        Try
            'rutinas para cargue de informacion iniciales 
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            Me.V_APP_PRESENTACIONES_DDDTableAdapter.FillByLaboratorioPropio(Me.DS_V_APP_PRESENTACIONES_DDD.V_APP_PRESENTACIONES_DDD)
            Me.V_APP_PRESENTACIONES_RXTableAdapter.FillByLaboratorioPropio(Me.DS_V_APP_PRESENTACIONES_RX.V_APP_PRESENTACIONES_RX)
            Me.V_SEGMENTOSXLINEATableAdapter.Fill(Me.DS_V_SEGMENTOSXLINEA.V_SEGMENTOSXLINEA)
            Me.T_SEGMENTOSTableAdapter.Fill(Me.DS_Segmentos_ADMIN.T_SEGMENTOS)

            ' This reloads the T_ITEMS rows of t_catalogos and keeps the rows of other tables.
            ' Each binding source below then exposes one field's values to its combo.
            recargaCatalogosDeTabla("T_ITEMS")

            'se filtra las tablas de catalogos para cargar datos para los combos
            Me.TcatalogosBindingSource_ITEM_DES_COD.Filter = "nombretabla='T_ITEMS' and nombrecampo='DES_COD'"
            ' Each filter is a row filter over the same t_catalogos table, so every combo sees
            ' only the rows for its own field; the field names must match the stored nombrecampo
            ' values exactly.
            Me.TcatalogosBindingSource_ITEM_MARCA.Filter = "nombretabla='T_ITEMS' and nombrecampo='MARCA'"
            Me.TcatalogosBindingSource_ITEM_VERSION.Filter = "nombretabla='T_ITEMS' and nombrecampo='VERSION'"
            Me.TcatalogosBindingSource_ITEM_CATEGORIA.Filter = "nombretabla='T_ITEMS' and nombrecampo='CATEGORIA_ITEM'"
            Me.TcatalogosBindingSource_ITEM_FAMILIA1.Filter = "nombretabla='T_ITEMS' and nombrecampo='FAMILIA1'"
            Me.TcatalogosBindingSource_ITEM_FAMILIA2.Filter = "nombretabla='T_ITEMS' and nombrecampo='FAMILIA2'"
            Me.TcatalogosBindingSource_ITEM_FAMILIA3.Filter = "nombretabla='T_ITEMS' and nombrecampo='FAMILIA3'"
            Me.TcatalogosBindingSource_ITEM_ATRIBUTO1.Filter = "nombretabla='T_ITEMS' and nombrecampo='ATRIBUTO1'"
            Me.TcatalogosBindingSource_ITEM_ATRIBUTO2.Filter = "nombretabla='T_ITEMS' and nombrecampo='ATRIBUTO2'"
            Me.TcatalogosBindingSource_ITEM_ATRIBUTO3.Filter = "nombretabla='T_ITEMS' and nombrecampo='ATRIBUTO3'"
            Me.TcatalogosBindingSource_ITEM_ATRIBUTO4.Filter = "nombretabla='T_ITEMS' and nombrecampo='ATRIBUTO4'"
            Me.T_ITEMSTableAdapter.Fill(Me.DS_t_items_ADMIN.T_ITEMS)
            cerrarP360WaitForm()

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()

        End Try
    End Sub


    ''' <summary>
    ''' Reloads customers, bricks, distributors and the customer-distributor master, then rebuilds
    ''' the T_CLIDISTRIB catalog filters; unlike the item and population refreshes, the master table
    ''' is filled before its catalogs.
    ''' </summary>
    Private Sub refrescarDatosClientes()

        Try
            'rutinas para cargue de informacion iniciales 
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            Me.V_CLIENTESTableAdapter.Fill(Me.DS_V_CLIENTES.V_CLIENTES)
            Me.V_APP_BRICKTableAdapter.Fill(Me.DS_V_APP_BRICK_PRINC.V_APP_BRICK)

            Me.T_distribuidoresTableAdapter.Fill(Me.DS_Distribuidores.t_distribuidores)
            Me.T_CLIDISTRIBTableAdapter.Fill(Me.DS_t_clidistrib_ADMIN.T_CLIDISTRIB)

            ' Only T_CLIDISTRIB catalog rows are replaced; rows loaded earlier for T_ITEMS or
            ' T_POBLACION stay in the shared table.
            recargaCatalogosDeTabla("T_CLIDISTRIB")

            'se filtra las tablas de catalogos para cargar datos para los combos
            Me.TcatalogosBindingSource_CLI_GRUPO.Filter = "nombretabla='T_CLIDISTRIB' and nombrecampo='GRUPO'"
            Me.TcatalogosBindingSource_CLI_CATEGORIA.Filter = "nombretabla='T_CLIDISTRIB' and nombrecampo='CATEGORIA_CLIENTE'"
            Me.TcatalogosBindingSource_CLI_GRUPOCADENA.Filter = "nombretabla='T_CLIDISTRIB' and nombrecampo='GRUPO_CADENA'"

            ' ATRIBUTO1 to ATRIBUTO4 also exist under T_ITEMS, so the nombretabla condition is
            ' what keeps the customer and item attribute lists apart.
            Me.TcatalogosBindingSource_CLI_ATRIBUTO1.Filter = "nombretabla='T_CLIDISTRIB' and nombrecampo='ATRIBUTO1'"
            Me.TcatalogosBindingSource_CLI_ATRIBUTO2.Filter = "nombretabla='T_CLIDISTRIB' and nombrecampo='ATRIBUTO2'"
            Me.TcatalogosBindingSource_CLI_ATRIBUTO3.Filter = "nombretabla='T_CLIDISTRIB' and nombrecampo='ATRIBUTO3'"
            Me.TcatalogosBindingSource_CLI_ATRIBUTO4.Filter = "nombretabla='T_CLIDISTRIB' and nombrecampo='ATRIBUTO4'"


            cerrarP360WaitForm()

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()

        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the seven population catalog filters and reloads the population master, in the same
    ''' order as the item refresh: catalogs first, master last.
    ''' </summary>
    Private Sub refrescarDatosPoblaciones()

        Try
            'rutinas para cargue de informacion iniciales 
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            Me.Focus()

            recargaCatalogosDeTabla("T_POBLACION")

            ' Codes and names such as CODPAIS and PAIS get separate binding sources, each listing
            ' only the values stored for that one field.
            Me.TcatalogosBindingSource_POBL_CODPAIS.Filter = "nombretabla='T_POBLACION' and nombrecampo='CODPAIS'"
            Me.TcatalogosBindingSource_POBL_PAIS.Filter = "nombretabla='T_POBLACION' and nombrecampo='PAIS'"
            Me.TcatalogosBindingSource_POBL_REGION.Filter = "nombretabla='T_POBLACION' and nombrecampo='REGION'"
            Me.TcatalogosBindingSource_POBL_DISTRITO.Filter = "nombretabla='T_POBLACION' and nombrecampo='DISTRITO'"
            Me.TcatalogosBindingSource_POBL_CODDISTRITO.Filter = "nombretabla='T_POBLACION' and nombrecampo='CODDISTRITO'"
            Me.TcatalogosBindingSource_POBL_PROVINCIA.Filter = "nombretabla='T_POBLACION' and nombrecampo='PROVINCIA'"
            Me.TcatalogosBindingSource_POBL_CIUDAD.Filter = "nombretabla='T_POBLACION' and nombrecampo='CIUDAD'"
            Me.T_POBLACIONTableAdapter.Fill(Me.DS_poblacion_ADM.T_POBLACION)

            cerrarP360WaitForm()


        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()

        End Try
    End Sub


    ''' <summary>
    ''' Replaces the t_catalogos rows of one source table without touching the rows of other tables.
    ''' Rows whose nombretabla matches are removed first; FillbyTablaCampo then adds that table's
    ''' current rows with ClearBeforeFill switched off, because with it on the fill would empty the
    ''' whole DataTable and drop the catalogs loaded for other tables. Example: after T_ITEMS and
    ''' T_POBLACION have been loaded, a call with "T_CLIDISTRIB" leaves both sets intact and adds
    ''' the customer rows.
    ''' </summary>
    Private Sub recargaCatalogosDeTabla(nombreTabla As String)
        ' Select returns an array of rows, so removing them from Rows inside the loop does not
        ' disturb the enumeration. Rows.Remove detaches the rows instead of marking them deleted,
        ' so no deletion is left pending for a later adapter Update.
        For Each fila As System.Data.DataRow In Me.DS_catalogos.t_catalogos.Select("nombretabla='" & nombreTabla & "'")
            Me.DS_catalogos.t_catalogos.Rows.Remove(fila)
        Next
        ' The adapter's own ClearBeforeFill setting is saved and restored in the Finally, so later
        ' fills through this adapter keep their usual behaviour even if FillbyTablaCampo throws.
        Dim limpiaba As Boolean = Me.T_catalogosTableAdapter.ClearBeforeFill
        Me.T_catalogosTableAdapter.ClearBeforeFill = False
        Try
            Me.T_catalogosTableAdapter.FillbyTablaCampo(Me.DS_catalogos.t_catalogos, nombreTabla)
        Finally
            Me.T_catalogosTableAdapter.ClearBeforeFill = limpiaba
        End Try
    End Sub


    ''' <summary>
    ''' Reloads the process validation view without a permission check; errors are reported through
    ''' the shared error alert.
    ''' </summary>
    Private Sub btnRefrescarInformacionProcesos_Click(sender As Object, e As EventArgs) Handles btnRefrescarInformacionProcesos.Click
        Try

            'rutinas para cargue de informacion iniciales 
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            Me.Focus()
            Me.V_APP_InformacionValidacionProcesosTableAdapter.Fill(Me.DS_v_app_InformacionValidacionProcesos.V_APP_InformacionValidacionProcesos)

            cerrarP360WaitForm()


        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()

        End Try

    End Sub

    ''' <summary>
    ''' Previews the item grid as a printable document after logging the action for vg_usuario. As a
    ''' CheckedChanged handler, it runs on each change of the button's checked state, in either
    ''' direction.
    ''' </summary>
    Private Sub btnImprimeInformacionItems_CheckedChanged(sender As Object, e As EventArgs) Handles btnImprimeInformacionItems.CheckedChanged
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                ' The log entry is written before the document is built, so it is recorded even if
                ' CreateDocument or ShowPreview fails.
                registraLogConeccionyAccion(vg_usuario, "Impresión cubo o dashboard: Maestro de Items")

                PrintableComponentLink_GridControl_Items.CreateDocument()
                PrintableComponentLink_GridControl_Items.ShowPreview()

                cerrarP360WaitForm()

            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()

        End Try
    End Sub

    ''' <summary>
    ''' Follows the same flow as the item print handler, for the customer-distributor grid and with
    ''' its own log text.
    ''' </summary>
    Private Sub btnImprimeInformacionClientesDistribuidores_CheckedChanged(sender As Object, e As EventArgs) Handles btnImprimeInformacionClientesDistribuidores.CheckedChanged
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                registraLogConeccionyAccion(vg_usuario, "Impresión cubo o dashboard: Maestro de Clientes Distribuidores")

                PrintableComponentLink_GridControl_ClientesDistribuidores.CreateDocument()
                PrintableComponentLink_GridControl_ClientesDistribuidores.ShowPreview()

                cerrarP360WaitForm()

            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

            End If

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()

        End Try
    End Sub

    ''' <summary>
    ''' Builds the footer text for the item printout from the item pivot title, the implementation
    ''' laboratory and a third resource string, separated by " - ", and hands it to
    ''' CreaPiepaginaReportePivots. The text passes through the form-level v_MensajeReporte, which
    ''' the customer-distributor footer handler overwrites with its own value.
    ''' </summary>
    Private Sub PrintableComponentLink_GridControl_Items_CreateMarginalFooterArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink_GridControl_Items.CreateMarginalFooterArea
        v_MensajeReporte = My.Resources.recurso_titulo_Pivot_Items + " - " + vg_laboratorio_implementacion + " - " + My.Resources.recurso_Galteria_paginaWebGalteria
        CreaPiepaginaReportePivots(v_MensajeReporte, e)
    End Sub

    ''' <summary>
    ''' The header uses the same title and laboratory as the footer, without the third resource
    ''' string.
    ''' </summary>
    Private Sub PrintableComponentLink_GridControl_Items_CreateMarginalHeaderArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink_GridControl_Items.CreateMarginalHeaderArea
        v_TituloReporte = My.Resources.recurso_titulo_Pivot_Items + " - " + vg_laboratorio_implementacion

        CreaCabeceraReportePivots(v_TituloReporte, e)
    End Sub

    ''' <summary>
    ''' Customer-distributor counterpart of the item footer; it writes into the same
    ''' v_MensajeReporte field.
    ''' </summary>
    Private Sub PrintableComponentLink_GridControl_ClientesDistribuidores_CreateMarginalFooterArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink_GridControl_ClientesDistribuidores.CreateMarginalFooterArea
        v_MensajeReporte = My.Resources.recurso_titulo_Pivot_ClientesDistribuidores + " - " + vg_laboratorio_implementacion + " - " + My.Resources.recurso_Galteria_paginaWebGalteria
        CreaPiepaginaReportePivots(v_MensajeReporte, e)
    End Sub

    ''' <summary>
    ''' Customer-distributor header; it shares v_TituloReporte with the item header handler.
    ''' </summary>
    Private Sub PrintableComponentLink_GridControl_ClientesDistribuidores_CreateMarginalHeaderArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink_GridControl_ClientesDistribuidores.CreateMarginalHeaderArea
        v_TituloReporte = My.Resources.recurso_titulo_Pivot_ClientesDistribuidores + " - " + vg_laboratorio_implementacion

        CreaCabeceraReportePivots(v_TituloReporte, e)
    End Sub


    ''' <summary>
    ''' Redistributes sell-in sales using the rotation (sell-out) distribution of a base period.
    ''' Both period combos are checked first; if the rotation combo is empty, the user may accept
    ''' reusing the sell-in period as the base. The combo texts are split at the first "-" and
    ''' turned into dates. Then the daily or monthly backend routine runs according to
    ''' RadioGroupTipoVentas, the combos are refreshed and the action is logged.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles btnReDistribuirVentas.Click

        ' Set only when the user accepts using the sell-in period as the rotation base.
        Dim indicadorRotacionNoSelectdoSellIn As Boolean = False
        Dim fecha_basedeRotacion, fechaDatosDeRebote As Date
        Dim v_mesRedistribucionBase As String = Nothing
        Dim v_anioRedistribucionBase As String = Nothing
        Dim v_anioRedistribucion As String = Nothing
        Dim v_mesRedistribucion As String = Nothing

        Try
            'inicia proceso
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                ' Validation runs before the wait form is opened, so the early Returns below leave
                ' only the Finally's close call to run.
                If String.IsNullOrEmpty(cmbVersionDataSellIn_Redistribucion.Text) Or cmbVersionDataSellIn_Redistribucion.Text = String.Empty Then
                    despliegaAlertaP360(Me, My.Resources.mensaje_errorEjecucionProceso, My.Resources.mensaje_seleccionarDatosEjecucionProceso, String.Empty, My.Resources.warning_icon32)
                    Return
                End If

                If String.IsNullOrEmpty(cmbVersionDataSellOut_Redistribucion.Text) Or cmbVersionDataSellOut_Redistribucion.Text = String.Empty Then
                    ' MsgBox with YesNo returns MsgBoxResult.Yes or MsgBoxResult.No; No stops the
                    ' process before any date parsing or backend call.
                    Dim vRespuesta As Integer = MsgBox("No ha definido una fecha base de rotación, se tomará la misma fecha de ventas para reprocesar SellIN. ¿Desea proceder?", MsgBoxStyle.YesNo, My.Resources.mensaje_procesarInformacion)
                    If vRespuesta = MsgBoxResult.Yes Then
                        ' The sell-in text is copied into the rotation combo so that the combo
                        ' shows the base that will be used.
                        cmbVersionDataSellOut_Redistribucion.Text = cmbVersionDataSellIn_Redistribucion.Text
                        indicadorRotacionNoSelectdoSellIn = True
                    ElseIf vRespuesta = MsgBoxResult.No Then
                        Return
                    End If
                End If


                abrirP360WaitForm(" Redistribuyendo ventas(SELL IN), basado en distribución de  Rotación(SELL OUT) ...")
                Me.Focus()

                'preparacion de fechas

                If indicadorRotacionNoSelectdoSellIn Then
                    ' The part after the first "-" goes into the "mes" variable and the part
                    ' before it into the "anio" variable. If the text has no "-", IndexOf returns
                    ' -1: Substring(0) yields the whole text here, and Substring(0, -1) on the
                    ' next line throws, which the generic Catch reports.
                    v_mesRedistribucionBase = cmbVersionDataSellIn_Redistribucion.Text.Substring(cmbVersionDataSellIn_Redistribucion.Text.IndexOf("-") + 1)
                    v_anioRedistribucionBase = cmbVersionDataSellIn_Redistribucion.Text.Substring(0, cmbVersionDataSellIn_Redistribucion.Text.IndexOf("-"))

                Else
                    v_mesRedistribucionBase = cmbVersionDataSellOut_Redistribucion.Text.Substring(cmbVersionDataSellOut_Redistribucion.Text.IndexOf("-") + 1)
                    v_anioRedistribucionBase = cmbVersionDataSellOut_Redistribucion.Text.Substring(0, cmbVersionDataSellOut_Redistribucion.Text.IndexOf("-"))

                End If


                ' Here the part after "-" goes into the "anio" variable and the part before it
                ' into the "mes" variable, the reverse of the base variables above.
                v_anioRedistribucion = cmbVersionDataSellIn_Redistribucion.Text.Substring(cmbVersionDataSellIn_Redistribucion.Text.IndexOf("-") + 1)
                v_mesRedistribucion = cmbVersionDataSellIn_Redistribucion.Text.Substring(0, cmbVersionDataSellIn_Redistribucion.Text.IndexOf("-"))

                ' For combo text "A-B", both strings passed to CDate are "B" & "A" & "01", because
                ' of the variable order above. CDate parses under the current culture, and a
                ' string it cannot parse raises InvalidCastException, which the generic Catch
                ' reports.
                fecha_basedeRotacion = CDate(v_mesRedistribucionBase + v_anioRedistribucionBase + "01")
                fechaDatosDeRebote = CDate(v_anioRedistribucion + v_mesRedistribucion + "01")


                'inicio invocar backend
                If RadioGroupTipoVentas.SelectedIndex = 0 Then
                    DB_redistribuirVentasDiariasBasadoenRotacion(fecha_basedeRotacion, fechaDatosDeRebote, vg_laboratorio_carga_externa_venta_mensual_diaria)
                ElseIf RadioGroupTipoVentas.SelectedIndex = 1 Then
                    DB_redistribuirVentasMensualesBasadoenRotacion(fecha_basedeRotacion, fechaDatosDeRebote)
                End If


                ' The refresh shows its own success alert and closes the wait form, so the log
                ' entry and the final message below run after the wait form is gone.
                refrescaInformacionCombosVentasRotacionaDistribuir()
                ' The log text includes both dates through Date.ToString and the current method
                ' name obtained by reflection.
                registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de Redistribucion de Ventas basado en rotacion: v_fecha_BaseRotacion" + fecha_basedeRotacion.ToString + ", v_fechaEjecucionRedistribucionVentas=" + fechaDatosDeRebote.ToString + System.Reflection.MethodBase.GetCurrentMethod.Name)
                cerrarP360WaitForm()

                despliegaAlertaP360yMessageBox(Me, "Proceso de redistribución finalizado", "Puede verificar los resultados de la redistribución de ventas en el cubo de ventas", String.Empty, "Informacion")

            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As Module_rutinasGlobalesPharma360.BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Procesar cargas masivas, actuliza datos URL y/o parametrizacion proceso
    ''' </summary>
    Private Sub btnCargasMasivas_Click(sender As Object, e As EventArgs) Handles btnCargasMasivas.Click

        ' Unlike the other handlers here, the wait form opens before the permission check and is
        ' closed after either branch. Show displays the default instance from My.Forms modelessly,
        ' so this handler returns without waiting for the loading form to close.
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                My.Forms.frmCargaInformacionProcesos.Show()

            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

            cerrarP360WaitForm()

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()

        End Try
    End Sub

#End Region


End Class
