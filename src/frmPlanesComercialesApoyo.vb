' Loads three datasets, lets the user edit rows of T_CONFIGURACION_SEGMENTOS_APOYO in a grid, and
' saves them back through its table adapter. preparaInformacion fills all three datasets and is
' rerun on Load, on a repeat Show, on refresh and after each save attempt. InitNewRow stamps the
' current user into new rows, and ValidateRow rejects a row until its four required columns hold
' values. Saving asks for confirmation, then writes or discards the pending changes, runs
' DB_ValidaIntegridadInformacionPesosLineasApoyo and reloads. The oRedimensionarP360 field is
' shared by Load, Show and Resize, so FindAllControls has run on this instance before any
' ResizeAllControls call.
Imports DevExpress.Utils
Imports DevExpress.XtraCharts

Public Class frmPlanesComercialesApoyo

    ''' <summary>
    ''' One instance serves Load, Show and Resize, so FindAllControls and ResizeAllControls always
    ''' work on the same object.
    ''' </summary>
    Dim oRedimensionarP360 As New Module_ClasesP360.RedimensionarP360

    ''' <summary>
    ''' First-time setup: registers controls for resizing, writes the access log entry and fills the
    ''' datasets. Any failure is shown as an alert instead of stopping the form from opening.
    ''' </summary>
    Private Sub frmPlanesComercialesApoyo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            oRedimensionarP360.FindAllControls(Me)

            'Log del sistema... 20240310
            registraLogConeccionyAccion(vg_usuario, "Configuración Planes Comerciales de Apoyo")

            Call preparaInformacion()
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

    Public Overloads Sub Show(p_anioVersion As Integer, p_mesVersion As String)
        Try
            ' Created is False on the first call, so Load does the setup then. On later calls Load
            ' will not fire again, so this branch repeats the setup; the check keeps the first
            ' display from logging and loading twice.
            If Me.Created Then
                oRedimensionarP360.FindAllControls(Me)

                'Log del sistema... 20240310
                registraLogConeccionyAccion(vg_usuario, "Configuración Planes Comerciales de Apoyo")

                Call preparaInformacion()
            End If

            ' The first Show also raises Load, which runs the setup and writes the log entry.
            MyBase.Show()
            ' Processes pending window messages so the form can paint before the caller continues.
            Application.DoEvents()

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Reloads every dataset the form shows. Errors are caught here, so callers such as the save
    ''' handler carry on after a failed reload rather than reaching their own Catch blocks.
    ''' </summary>
    Private Sub preparaInformacion()

        Try
            'carga tablas
            Me.V_SEGMENTOSXLINEATableAdapter.Fill(Me.DS_V_SEGMENTOSXLINEA.V_SEGMENTOSXLINEA)
            Me.V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYOTableAdapter.Fill(Me.DS_V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO.V_APP_PESOS_CONFIGURACION_SEGMENTOS_APOYO)
            Me.T_CONFIGURACION_SEGMENTOS_APOYOTableAdapter.Fill(Me.DS_T_CONFIGURACION_SEGMENTOS_APOYO.T_CONFIGURACION_SEGMENTOS_APOYO)

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub


    ''' <summary>
    ''' Refresh reloads the data, then restyles the chart's X-axis scroll bar.
    ''' </summary>
    Private Sub btnRefreshPlanesComerciales_Click(sender As Object, e As EventArgs) Handles btnRefreshPlanesComerciales.Click

        Try
            Call preparaInformacion()

            ' The cast throws if the chart's diagram is not an XYDiagram, which sends control to
            ' the Catch below.
            Dim diagram As XYDiagram = CType(ChartControl_VentasvsProductoxValores.Diagram, XYDiagram)
            Dim opcionesScroll As ScrollBarOptions = CType(diagram.DefaultPane, XYDiagramPane).ScrollBarOptions
            opcionesScroll.BackColor = Color.White
            opcionesScroll.BarColor = Color.Blue
            opcionesScroll.BorderColor = Color.Navy
            opcionesScroll.BarThickness = 15
            ' Far places the X-axis scroll bar on the side of the axis opposite its labels.
            opcionesScroll.XAxisScrollBarAlignment = ScrollBarAlignment.Far
            opcionesScroll.XAxisScrollBarVisible = True

            Dim rangoEjeX As String = "-MinValueInternal-" + CType(CType(ChartControl_VentasvsProductoxValores.Diagram, XYDiagram).AxisX, Axis2D).Range.MinValueInternal.ToString() +
             "-MaxValueInternal-" + CType(CType(ChartControl_VentasvsProductoxValores.Diagram, XYDiagram).AxisX, Axis2D).Range.MaxValueInternal.ToString()

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Only users with OperadorGeneralSistemaFunc get USUARIO filled in. For anyone else the new
    ''' row still appears, but USUARIO stays empty, so ValidateRow later rejects it and the row
    ''' cannot be committed.
    ''' </summary>
    Private Sub DataGridView_planescomerciales_tabla_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles DataGridView_planescomerciales_tabla.InitNewRow
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                'establece mensaje de espera...
                abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacion)

                Dim columna_Usuario As String = vg_usuario
                ' The event sender is the grid view that raised it, which gives access to its
                ' column collection.
                Dim view As DevExpress.XtraGrid.Views.Grid.GridView = sender

                Me.DataGridView_planescomerciales_tabla.SetRowCellValue(e.RowHandle, view.Columns("USUARIO"), columna_Usuario)

                'cierra alerta...
                cerrarP360WaitForm()

            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub


    ''' <summary>
    ''' Checks COD_SEG_QUEAPOYA, COD_SEG_APOYADO, PESO_APOYO and USUARIO in that order. Each empty
    ''' one shows its own alert and marks its column, so a row missing two values gives two alerts.
    ''' Setting e.Valid to False keeps the row from being posted to the dataset.
    ''' </summary>
    Private Sub DataGridView_planescomerciales_tabla_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles DataGridView_planescomerciales_tabla.ValidateRow

        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = sender
        Dim columna As DevExpress.XtraGrid.Columns.GridColumn = Nothing
        Dim dataRow As String = Nothing

        Try

            columna = view.Columns("COD_SEG_QUEAPOYA")
            ' A cell with no value arrives as Nothing, which IsNullOrEmpty treats the same as an
            ' empty string.
            dataRow = view.GetRowCellValue(e.RowHandle, columna)
            If String.IsNullOrEmpty(dataRow) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(columna, My.Resources.mensaje_informacionIncompleta + columna.Caption)
            End If

            columna = view.Columns("COD_SEG_APOYADO")
            dataRow = view.GetRowCellValue(e.RowHandle, columna)
            If String.IsNullOrEmpty(dataRow) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(columna, My.Resources.mensaje_informacionIncompleta + columna.Caption)
            End If

            columna = view.Columns("PESO_APOYO")
            dataRow = view.GetRowCellValue(e.RowHandle, columna)
            If String.IsNullOrEmpty(dataRow) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(columna, My.Resources.mensaje_informacionIncompleta + columna.Caption)
            End If

            columna = view.Columns("USUARIO")
            dataRow = view.GetRowCellValue(e.RowHandle, columna)
            If String.IsNullOrEmpty(dataRow) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(columna, My.Resources.mensaje_informacionIncompleta + columna.Caption)
            End If

        Catch ex As Exception

            ' Any exception marks the row invalid and flags the column being checked when it
            ' occurred. For example, a failure while reading PESO_APOYO puts the error on
            ' PESO_APOYO.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
            e.Valid = False
            view.SetColumnError(columna, My.Resources.mensaje_informacionIncompleta + columna.Caption)

        End Try

    End Sub

    ''' <summary>
    ''' Save path: confirm, commit pending edits, then write on Yes or revert on No. In both cases
    ''' the integrity check runs and the data is reloaded.
    ''' </summary>
    Private Sub btnGrabaPlanescomercialesapoyo_Click(sender As Object, e As EventArgs) Handles btnGrabaPlanescomercialesapoyo.Click
        Try
            If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then
                Dim Yes_No_Cancel = MsgBox("Esta información será usada para definir los planes comerciales de apoyo. Desea proceder? ", MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)
                ' Validate and EndEdit push any cell still being edited into the dataset, so
                ' Update or RejectChanges also covers that last edit.
                Me.Validate()
                abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
                Me.TCONFIGURACIONSEGMENTOSAPOYOBindingSource.EndEdit()

                If Yes_No_Cancel = MsgBoxResult.Yes Then
                    ' Update sends every added, modified and deleted row in the dataset to the
                    ' database.
                    Me.T_CONFIGURACION_SEGMENTOS_APOYOTableAdapter.Update(Me.DS_T_CONFIGURACION_SEGMENTOS_APOYO)
                    registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodBase.GetCurrentMethod().Name)
                    despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
                ElseIf Yes_No_Cancel = MsgBoxResult.No Then

                    ' Returns every row to the values from the last load, dropping all unsaved
                    ' edits.
                    Me.DS_T_CONFIGURACION_SEGMENTOS_APOYO.RejectChanges()

                End If

                ' An empty result means the check passed. Any other text is shown to the user as a
                ' critical error.
                Dim msgError As String = DB_ValidaIntegridadInformacionPesosLineasApoyo()
                If Not msgError.Equals(String.Empty) Then
                    MsgBox(msgError, MsgBoxStyle.Critical, My.Resources.mensaje_errorEjecucionProceso)
                End If

                Call preparaInformacion()

                'Habilita/Deshabilita los Items del menú dependiendo de los permisos del usuario
                btnGrabaPlanescomercialesapoyo.Enabled = oRetrieveSecurity.CheckSecurityPermission2(btnGrabaPlanescomercialesapoyo.Name)

                cerrarP360WaitForm()
            Else
                despliegaAlertaP360yMessageBox(Me, Seguridad.RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), Seguridad.RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")
            End If

        Catch ex As SqlClient.SqlException
            cerrarP360WaitForm()
            ' SQL errors go to a helper that receives the error number, message and stored
            ' procedure name.
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex.Number, ex.Message, ex.Procedure)
        Catch ex As BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")
            ' Business and general failures keep all unsaved edits in place, as the SQL branch
            ' above does, so the user can correct them and save again.
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Scales the controls to the new form size, using the control set registered on Load or Show.
    ''' </summary>
    Private Sub frmPlanesComercialesApoyo_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        oRedimensionarP360.ResizeAllControls(Me)
    End Sub
End Class
