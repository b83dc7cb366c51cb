' Event handlers on the main form that refresh the version selectors of each process tab (sell-out
' rotation, DDD market, RX, incentives), open the admin forms and save edits to the item and
' item-by-distributor grids. Every handler first checks the "OperadorGeneralSistemaFunc"
' permission through oRetrieveSecurity; without it, only an alert is shown. The wait form opened
' with abrirP360WaitForm is closed on the normal path, again in each Catch and once more in
' Finally, so a single click can close it up to three times. InitData reads the embedded resources
' named by the path fields, then calls LoadCustomImages to build the caption image collection. The
' two save handlers ask for confirmation first, then commit the grid edit, and on Yes push the
' DataSet through its TableAdapter or on No discard all pending changes.
Imports DevExpress.DataAccess.ConnectionParameters
Imports DevExpress.DataAccess.Excel
Imports DevExpress.DataAccess.Sql
Imports DevExpress.DashboardCommon
Imports DevExpress.DashboardWin
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.DashboardWin.Localization
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars.Ribbon
Imports Seguridad
Imports DevExpress.LookAndFeel
Imports DevExpress.Office.Utils
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors
Imports System.Math
Imports System.Data.SqlClient

Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Manifest resource names read by InitData and LoadCustomImages; they must hold valid embedded
    ''' resource names before InitData runs, or the resource lookups find nothing.
    ''' </summary>
    Private pathdefaultXML As String
    Private pathSingleRecordXML As String
    Private pathCustomCardCaptionImage As String
    Private pathCustomFieldCaptionImage As String
    Private pathContactInfoCaptionImage As String
    ''' <summary>
    ''' Streams opened by InitData from the embedded XML resources and kept in these fields.
    ''' </summary>
    Private defaultXMLStream As System.IO.Stream
    Private singleRecordXMLStream As System.IO.Stream
    ''' <summary>
    ''' Filled by LoadCustomImages in a fixed order, so the field-notes image is index 0, the record
    ''' image index 1 and the contact-info image index 2.
    ''' </summary>
    Private list As DevExpress.Utils.ImageCollection

    Private imgRecord As System.Drawing.Image
    Private imgFieldNotes As System.Drawing.Image
    Private imgContactInfo As System.Drawing.Image

    ''' <summary>
    ''' Opens the collaborators-by-segment form without waiting for it; since Show is not modal, the
    ''' wait form closes as soon as the form appears, not when it is closed.
    ''' </summary>
    Private Sub AdminFVentasbtnClick_1(sender As Object, e As EventArgs) Handles btnAdminFVentas.Click
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                frmColaboradoresxSegmento.Show()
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
    ''' Refills only the regions-of-visit selector with the full dates taken from
    ''' T_POBLACIONXREPRESXVISITA, the same call the rotation refresh makes as part of its wider
    ''' reload.
    ''' </summary>
    Private Sub Button4_Click_1(sender As Object, e As EventArgs)
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                Me.Focus()
                LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(cmbVersionRegionesVisitaFuerzaVentas_SellOut, "T_POBLACIONXREPRESXVISITA")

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
    ''' Same permission, wait-form and non-modal Show pattern as the segment handler, opening the
    ''' collaborators-by-population form.
    ''' </summary>
    Private Sub AdminPoblacxRepresentantes_btnClick_1(sender As Object, e As EventArgs) Handles btnAdminPoblacxRepresentantes.Click
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                frmColaboradoresxPoblacion.Show()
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
    ''' Opens the exclusion-plan administration form under the same permission check.
    ''' </summary>
    Private Sub AdminPlanes_Click(sender As Object, e As EventArgs) Handles btnAdminPlanes.Click
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                frmAdministracionPlanExclusion.Show()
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
    ''' Builds the 17x17 ImageCollection from three embedded images; the images are added to the
    ''' collection and also kept in their own fields.
    ''' </summary>
    Protected Sub LoadCustomImages()
        Try
            ' Initialize the image collection.
            list = New DevExpress.Utils.ImageCollection()
            list.ImageSize = New System.Drawing.Size(17, 17)

            ' Create images from resources
            imgFieldNotes = System.Drawing.Image.FromStream(System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(pathCustomFieldCaptionImage), True)
            imgRecord = System.Drawing.Image.FromStream(System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(pathCustomCardCaptionImage), True)
            imgContactInfo = System.Drawing.Image.FromStream(System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(pathContactInfoCaptionImage), True)


            ' Add images to the collection
            list.Images.Add(imgFieldNotes)
            list.Images.Add(imgRecord)
            list.Images.Add(imgContactInfo)

        Catch ex As Exception
            ' Callers receive a plain Exception whose message is the original message followed
            ' directly, with no separator, by the current method's signature.
            Throw New Exception(ex.Message & System.Reflection.MethodBase.GetCurrentMethod.ToString)

        End Try

    End Sub
    ''' <summary>
    ''' Order matters here: both XML streams are opened first and the images are loaded last, so a
    ''' bad image resource name fails after the streams are already held in fields.
    ''' </summary>
    Protected Overridable Sub InitData()


        singleRecordXMLStream = System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(pathSingleRecordXML)
        defaultXMLStream = System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(pathdefaultXML)

        Me.LoadCustomImages()
    End Sub

    ''' <summary>
    ''' Reloads the four sell-out selectors: data versions by year-month from the DATA_ROTACION
    ''' process, segment and regions versions by full date from their tables, and the exclusion
    ''' plans.
    ''' </summary>
    Private Sub btnRefrescarInformacionRotacion_Click(sender As Object, e As EventArgs) Handles btnRefrescarInformacionRotacion.Click
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                Me.Focus()
                LLenaSelector_WinComboBox_FechaAnioMes_DesdeProcesoNegocio(cmbVersionData_SellOut, "DATA_ROTACION")
                ' The segment table is passed with its ddd schema prefix, while the regions table
                ' on the next line is passed without one.
                LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(Me.cmbVersionSegmentosCompetitivosFuerzaVentas_SellOut, "ddd.T_SEGMENTOSXCOLABORADOR")
                LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(cmbVersionRegionesVisitaFuerzaVentas_SellOut, "T_POBLACIONXREPRESXVISITA")
                LLenaSelector_WinComboBox_PlanesExclusionItems(cmbVersionPlanesExclusion_SellOut)

                ' Colours the data-version selector with the call-to-action colour to mark it as
                ' the next selector to choose from.
                cmbVersionData_SellOut.BackColor = estableceFocoComponenteCallToActionP360()
                ' Selects the first exclusion plan just loaded; this assumes the plan list has at
                ' least one entry.
                cmbVersionPlanesExclusion_SellOut.SelectedIndex = 0
                ' The grid-data button is hidden on every refresh in this file, so it does not
                ' stay visible from an earlier selection.
                btnVisualizarGridData.Visible = False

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
    ''' Reloads the DDD market selectors: data versions by year-month from the DATA_DDD process,
    ''' plus segment and territorial-block versions by full date.
    ''' </summary>
    Private Sub btnRefrescarInformacionDDD_Click(sender As Object, e As EventArgs) Handles btnRefrescarInformacionDDD.Click
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                LLenaSelector_WinComboBox_FechaAnioMes_DesdeProcesoNegocio(cmbVersionData_Mercado, "DATA_DDD")
                LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(cmbVersionSegmentos_Mercado, "ddd.T_SEGMENTOSXCOLABORADOR")
                LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(cmbVersionBloquesTerritoriales_Mercado, "ddd.T_BRICK_REP_SEG")

                ' Same call-to-action highlight as the rotation tab, here on the market
                ' data-version selector.
                cmbVersionData_Mercado.BackColor = estableceFocoComponenteCallToActionP360()
                btnVisualizarGridData.Visible = False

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
    ''' Reloads the RX selectors: data versions from the DATA_RX process, segment versions by full
    ''' date and the medical-file versions.
    ''' </summary>
    Private Sub btnRefrescarInformacionRX_Click(sender As Object, e As EventArgs) Handles btnRefrescarInformacionRX.Click
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                LLenaSelector_WinComboBox_FechaAnioMes_DesdeProcesoNegocio(cmbVersionData_RX, "DATA_RX")
                LLenaSelector_WinComboBox_FechaCompleta_DesdeObjetoDB(cmbVersionSegmentos_RX, "ddd.T_SEGMENTOSXCOLABORADOR")
                LLenaSelector_WinComboBox_VersionFicheroMedico(cmbVersionFicheroMedico_RX)

                cmbVersionData_RX.BackColor = estableceFocoComponenteCallToActionP360()
                btnVisualizarGridData.Visible = False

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
    ''' Reloads the incentive selectors (commission data versions, exclusion plans and model
    ''' versions) and rebuilds the process-type list by hand.
    ''' </summary>
    Private Sub btnCalcularInformacionIncentivos_Click(sender As Object, e As EventArgs) Handles btnCalcularInformacionIncentivos.Click
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

                Me.Focus()
                LLenaSelector_WinComboBox_Comisiones(cmbVersionData_Comisiones)
                LLenaSelector_WinComboBox_PlanesExclusionItems(cmbVersionPlanesExclusion_Comisiones)
                LLenaSelector_WinComboBox_VersionModeloComisiones(cmbVersionModelo_Comisiones)

                ' Clearing first keeps repeated clicks from appending duplicate entries; after the
                ' two Adds the list is always exactly "P" with value 0 and "R" with value 1.
                cmbTipoProcesoModelo_Comisiones.Items.Clear()
                Dim tipoProceso = New ListadeItems("P", 0)
                cmbTipoProcesoModelo_Comisiones.Items.Add(tipoProceso)
                tipoProceso = New ListadeItems("R", 1)
                cmbTipoProcesoModelo_Comisiones.Items.Add(tipoProceso)

                cmbVersionData_Comisiones.BackColor = estableceFocoComponenteCallToActionP360()
                btnVisualizarGridData.Visible = False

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
    ''' Unlike the other handlers, this one opens the wait form before the permission check, so even
    ''' a denied user sees it briefly before the alert.
    ''' </summary>
    Private Sub btnCargasMasivasOpt_Click(sender As Object, e As EventArgs)
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                frmCargaInformacionProcesos.Show()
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

    ''' <summary>
    ''' No wait form is opened here; any that refrescarDatosSKUsPresentaciones leaves open is closed
    ''' in Finally.
    ''' </summary>
    Private Sub btnrefreshPresentaciones_Click(sender As Object, e As EventArgs) Handles btnrefreshItems.Click
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                refrescarDatosSKUsPresentaciones()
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
    ''' Saves the items grid after a Yes/No confirmation; the action is logged before the permission
    ''' check, so the entry is written even when permission is denied.
    ''' </summary>
    Private Sub ToolStripbtngrabarPresentaciones_Click(sender As Object, e As EventArgs) Handles btnGrabarPresentacionesItems.Click
        Try
            registraLogConeccionyAccion(vg_usuario, "Grabó Ítems")

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                ' MsgBox returns a MsgBoxResult, compared below with DialogResult members; Yes is
                ' 6 and No is 7 in both enumerations, so the comparisons match.
                Dim continuaProceso As Integer = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                Me.Validate()
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()
                ' EndEdit runs whatever the answer, committing the row being edited into
                ' DS_t_items_ADMIN, so a No answer also discards that row's edit through
                ' RejectChanges.
                Me.TITEMSBindingSource.EndEdit()

                If continuaProceso = DialogResult.Yes Then

                    ' Update sends every pending insert, update and delete in the DataSet to the
                    ' database; if it throws, the catalog rebuild, the refresh and the success log
                    ' below are all skipped.
                    Me.T_ITEMSTableAdapter.Update(Me.DS_t_items_ADMIN)
                    ' Rebuilds the combo catalogs only after the item rows have been written, then
                    ' reloads the grid from the database.
                    DB_CreaInformacionCatalogosCombosP360()

                    refrescarDatosSKUsPresentaciones()

                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodBase.GetCurrentMethod().Name)
                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)

                ElseIf continuaProceso = DialogResult.No Then
                    ' Discards every pending change in the items DataSet, not only the last edit.
                    Me.DS_t_items_ADMIN.RejectChanges()
                End If

                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch exsql As SqlException
            ' On SqlException the DataSet is left with its pending changes, so the user can
            ' correct and save again, as after any other exception.
            cerrarP360WaitForm()
            ' The SQL error number, message and procedure name are passed on, so the alert can
            ' depend on the specific server error.
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, exsql.Number, exsql.Message, exsql.Procedure)

        Catch exValida As BusinessP360Exception
            cerrarP360WaitForm()
            ' Business validation errors show their own errorP360Mensaje text instead of the
            ' generic exception reading that LeeExcepcion gives.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, exValida.errorP360Mensaje, String.Empty, "error")

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Same confirm, EndEdit and Update sequence as the items save, but for item-to-distributor
    ''' correspondences; there is no catalog rebuild or grid reload after the Update.
    ''' </summary>
    Private Sub ToolStripbtnGrabarItemsxDistribuidor_Click(sender As Object, e As EventArgs) Handles btnGrabarItemsxDistribuidor.Click
        Try
            ' Logged before the permission check, so a denied attempt is logged too.
            registraLogConeccionyAccion(vg_usuario, "Grabó Ítems x Distribuidor")

            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                Dim continuaProceso As Integer = MsgBox(My.Resources.mensaje_consultaGrabarInformacion, MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                Me.Validate()
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.Focus()
                Me.TCORRESPONDENCIAITEMXDISTRIBUIDORBindingSource.EndEdit()

                If continuaProceso = DialogResult.Yes Then
                    ' On failure the success log and the alert are skipped and the DataSet keeps
                    ' its pending rows for another attempt.
                    Me.T_CORRESPONDENCIA_ITEM_X_DISTRIBUIDORTableAdapter.Update(Me.DS_t_correspondencia_item_x_distribuidor)
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodBase.GetCurrentMethod().Name)
                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
                ElseIf continuaProceso = DialogResult.No Then
                    ' Discards all pending correspondence changes, including the row committed by
                    ' EndEdit above.
                    Me.DS_t_correspondencia_item_x_distribuidor.RejectChanges()
                End If

                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch exsql As SqlException
            ' Pending distributor changes are kept on SqlException, as on any other exception.
            cerrarP360WaitForm()
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, exsql.Number, exsql.Message, exsql.Procedure)

        Catch ex As Exception
            cerrarP360WaitForm()
            ' With no BusinessP360Exception handler here, such errors arrive at this generic
            ' handler and are shown through LeeExcepcion.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
End Class
