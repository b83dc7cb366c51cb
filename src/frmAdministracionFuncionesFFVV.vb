' Keeps a grid-bound table of sales-force functions loaded from the database, checks each edited
' row for required values, and either saves or discards the pending changes. Load and the refresh
' button both fill the T_FUNCION table of the typed dataset through its table adapter. The grid's
' ValidateRow event checks each row, and the save button relies on that check through Validate and
' UpdateCurrentRow before it sends changes through the adapter and reloads the table. Slow
' operations open the wait form first and close it in their Catch and Finally blocks.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Public Class frmAdministracionFuncionesFFVV
    ''' <summary>
    ''' Shared by Load and Resize: Load passes the form to FindAllControls, and each later Resize
    ''' passes it to ResizeAllControls.
    ''' </summary>
    Dim oRedimensionarP360 As New Module_ClasesP360.RedimensionarP360
    Private Sub frmAdministracionFuncionesFFVV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            'Redimensionando formulario
            oRedimensionarP360.FindAllControls(Me)
            ' Records that the current user opened this screen before the data is loaded.
            registraLogConeccionyAccion(vg_usuario, "Configuración funciones de Fuerza de Ventas")
            Me.T_FUNCIONTableAdapter.Fill(Me.DS_t_funcion_ADMIN.T_FUNCION)

        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

    Private Sub btnRefrescarInformacionDDD_Click(sender As Object, e As EventArgs) Handles btnRefrescarInformacionDDD.Click
        Try
            abrirP360WaitForm(My.Resources.Resources.mensaje_procesandoInformacion)

            ' Reloads the table from the database so the grid shows its current contents.
            Me.T_FUNCIONTableAdapter.Fill(Me.DS_t_funcion_ADMIN.T_FUNCION)

            cerrarP360WaitForm()

        Catch ex As Exception
            cerrarP360WaitForm()

            despliegaAlertaP360yMessageBox(Me, My.Resources.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try

    End Sub

    ''' <summary>
    ''' Checks six columns in turn: COD_FUNCION, FUNCION, FUNC_ABREV, DESCRIPCION, TABLAPAGOS and
    ''' COD_EMPRESA. Each empty one shows an alert, sets e.Valid to False and puts an error on that
    ''' column, so a row with both FUNCION and DESCRIPCION empty raises two alerts and two column
    ''' errors.
    ''' </summary>
    Private Sub GridViewFuncionesFuerzaVentas_ValidateRow(sender As Object, e As ValidateRowEventArgs) Handles GridViewFuncionesFuerzaVentas.ValidateRow
        Dim view As GridView = CType(sender, GridView)
        Dim column As GridColumn = Nothing
        Try
            'Validando campo cod_funcion
            column = view.Columns("COD_FUNCION")
            ' The cell value is an Object converted implicitly to String. A DBNull cell, as in a
            ' freshly added row, throws on this conversion and jumps to the Catch, so the
            ' remaining columns are not checked.
            Dim datoIngresado As String = view.GetRowCellValue(e.RowHandle, column)
            If String.IsNullOrEmpty(datoIngresado) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(column, My.Resources.mensaje_informacionIncompleta + column.Caption)
            End If
            'Validando campo funcion
            column = view.Columns("FUNCION")
            datoIngresado = view.GetRowCellValue(e.RowHandle, column)
            If String.IsNullOrEmpty(datoIngresado) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(column, My.Resources.mensaje_informacionIncompleta + column.Caption)
            End If
            'Validando campo FUNC_ABREV
            column = view.Columns("FUNC_ABREV")
            datoIngresado = view.GetRowCellValue(e.RowHandle, column)
            If String.IsNullOrEmpty(datoIngresado) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(column, My.Resources.mensaje_informacionIncompleta + column.Caption)
            End If
            'Validando campo DESCRIPCION
            column = view.Columns("DESCRIPCION")
            datoIngresado = view.GetRowCellValue(e.RowHandle, column)
            If String.IsNullOrEmpty(datoIngresado) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(column, My.Resources.mensaje_informacionIncompleta + column.Caption)
            End If
            'Validando campo TABLAPAGOS
            column = view.Columns("TABLAPAGOS")
            datoIngresado = view.GetRowCellValue(e.RowHandle, column)
            If String.IsNullOrEmpty(datoIngresado) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(column, My.Resources.mensaje_informacionIncompleta + column.Caption)
            End If
            'Validando campo COD_EMPRESA
            column = view.Columns("COD_EMPRESA")
            datoIngresado = view.GetRowCellValue(e.RowHandle, column)
            If String.IsNullOrEmpty(datoIngresado) Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
                e.Valid = False
                view.SetColumnError(column, My.Resources.mensaje_informacionIncompleta + column.Caption)
            End If
        Catch ex As Exception
            ' At this point column still holds the column that was being read when the exception
            ' occurred, so the error is attached to that column and the row is rejected.
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionDataCabecera, My.Resources.mensaje_errorValidacionDataDetalle, String.Empty, "ValidacionData")
            e.Valid = False
            view.SetColumnError(column, My.Resources.mensaje_informacionIncompleta + column.Caption)

        End Try
    End Sub

    Private Sub btnGrabarFuncionesFFVV_Click(sender As Object, e As EventArgs) Handles btnGrabarFuncionesFFVV.Click
        Try
            Dim Resp As Integer
            'Validando si realmente desea grabar la información
            Resp = MsgBox("Esta información será usada para asignar a los distintos colaboradores de la fuerza de ventas", MsgBoxStyle.YesNo, My.Resources.mensaje_grabarInformacion)

            'Validando si data es correcta antes de grabar
            Dim datosValidos As Boolean = Me.Validate()
            ' Validation can only block a Yes answer. With Yes, a failed Validate or a rejected
            ' current-row update exits before the wait form opens, and the edits stay pending.
            ' With No, AndAlso skips this check, so even invalid edits can be discarded.
            If Resp = vbYes AndAlso Not (datosValidos AndAlso GridViewFuncionesFuerzaVentas.UpdateCurrentRow()) Then Exit Sub
            abrirP360WaitForm(My.Resources.Resources.mensaje_procesandoInformacion)

            ' Commits any edit still open in the binding source to the dataset, so that Update or
            ' RejectChanges acts on it.
            Me.TFUNCIONBindingSource.EndEdit()

            If Resp = vbYes Then
                ' Sends the inserted, modified and deleted rows of the dataset to the database
                ' through the adapter's commands.
                Me.T_FUNCIONTableAdapter.Update(Me.DS_t_funcion_ADMIN)
                registraLogConeccionyAccion(vg_usuario, "Ejecutó el proceso de registro de información: " & System.Reflection.MethodBase.GetCurrentMethod().Name)
                despliegaAlertaP360(Me, My.Resources.mensaje_informacionGrabadaexitosamente, My.Resources.mensaje_informacionGrabadaexitosamenteDetalle, String.Empty, My.Resources.DataGrabada_icon32)
            ElseIf Resp = vbNo Then
                ' Returns every row to its last accepted state and drops added rows.
                Me.DS_t_funcion_ADMIN.RejectChanges()
            End If

            ' Reloads from the database after either branch, so the grid matches what is actually
            ' stored.
            Me.T_FUNCIONTableAdapter.Fill(Me.DS_t_funcion_ADMIN.T_FUNCION)


            cerrarP360WaitForm()

        Catch ex As SqlException
            cerrarP360WaitForm()
            ' Passes the SQL error number, message and procedure name to the shared handler, which
            ' shows the alert without rethrowing.
            gestionaAlertasP360ExcepcionSQLSinPropagarExcepcion(Me, ex.Number, ex.Message, ex.Procedure)

        Catch ex As Exception
            ' Failures leave the pending edits in the dataset, so the user can correct them and
            ' save again.
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")

        Finally
            cerrarP360WaitForm()
        End Try
    End Sub

    ''' <summary>
    ''' Rescales the controls each time the form is resized.
    ''' </summary>
    Private Sub frmAdministracionFuncionesFFVV_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        ' Any exception during resizing is swallowed, so a failed layout pass produces no message.
        Try
            'Redimensionando formulario
            oRedimensionarP360.ResizeAllControls(Me)

        Catch ex As Exception

        End Try

    End Sub
End Class
