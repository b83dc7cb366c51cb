Imports System.Data.SqlClient
Imports System.IO

''' <summary>
''' Lists, restores, saves and deletes the layouts of one pivot grid, stored as templates per cube
''' name. The containing form must set the three public fields before this control's OnLoad runs.
''' </summary>
Public Class UserControlRecuperaryGrabarPlantillaCubosInformacion

    'cubo (pivot) sobre el que trabaja el control, su nombre de negocio y el link de impresion; los asigna el formulario que lo contiene en su Load
    Public v_pivotGridCubo As DevExpress.XtraPivotGrid.PivotGridControl
    ''' <summary>
    ''' The cube name is the key for the templates. It filters the listing query and is passed when
    ''' saving, so a template is listed only under the name it was saved with.
    ''' </summary>
    Public v_pivotGridCuboNombreNegocio As String
    ''' <summary>
    ''' Only the print button uses this. When it is Nothing, that button does nothing and shows no
    ''' alert.
    ''' </summary>
    Public v_printableComponentLink As DevExpress.XtraPrinting.PrintableComponentLink

    Protected Overrides Sub OnLoad(e As EventArgs)
        'primero el formulario contenedor asocia el cubo (evento Load), luego se listan sus plantillas
        MyBase.OnLoad(e)
        ' Skipped in the designer, so the database query only runs at run time.
        If Not Me.DesignMode Then refrescaListadoPlantillas()
    End Sub

    Private Sub refrescaListadoPlantillas()
        Try
            ' With no cube name, no query is sent and the list keeps whatever data source it
            ' already had.
            If String.IsNullOrEmpty(v_pivotGridCuboNombreNegocio) Then Exit Sub
            Dim tablaPlantillas As New DataTable()
            Using conexion As New SqlConnection(vg_connectionStringP360)
                Using comando As New SqlCommand("SELECT COD_PLANTILLA, NOMBRE_PLANTILLA FROM dbo.T_PLANTILLAS_CUBOS_INFORMACION WHERE CUBO = @cubo ORDER BY NOMBRE_PLANTILLA", conexion)
                    ' The cube name travels as a VarChar parameter and is not joined into the SQL
                    ' text.
                    comando.Parameters.Add("@cubo", SqlDbType.VarChar).Value = v_pivotGridCuboNombreNegocio
                    Using adaptador As New SqlDataAdapter(comando)
                        adaptador.Fill(tablaPlantillas)
                    End Using
                End Using
            End Using
            LookUpEditPlantillas.Properties.DataSource = tablaPlantillas
            ' Clearing the selection after each reload means restore and delete need a fresh pick
            ' from the list.
            LookUpEditPlantillas.EditValue = Nothing
        Catch ex As SqlException
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.Message, String.Empty, "Error")
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub

    Private Function codigoPlantillaSeleccionada() As Integer
        Dim codigo As Integer = 0
        ' Convert.ToString turns Nothing into an empty string. TryParse then fails and leaves 0,
        ' which the callers treat as no selection. For example, an EditValue of 7 gives "7" and
        ' then 7.
        Int32.TryParse(Convert.ToString(LookUpEditPlantillas.EditValue), codigo)
        Return codigo
    End Function

    Private Function cuboAsociado() As Boolean
        ' Restore, save and print call this first. Delete works from the selected code alone.
        If v_pivotGridCubo Is Nothing Then
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_informacionIncompleta, "No existe un cubo de información asociado a la plantilla.", String.Empty, "Alerta")
            Return False
        End If
        Return True
    End Function

    Private Sub SimpleButtonRecuperarPlantilla_Click(sender As Object, e As EventArgs) Handles SimpleButtonRecuperarPlantilla.Click
        Try
            If Not cuboAsociado() Then Exit Sub
            Dim codigo As Integer = codigoPlantillaSeleccionada()
            If codigo <= 0 Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_informacionIncompleta, "Seleccione la plantilla a recuperar.", String.Empty, "Alerta")
                Exit Sub
            End If
            Dim plantilla As Byte() = DB_GetPlantillaCubosInformacion(codigo)
            ' A Nothing result ends the handler silently and leaves the grid's layout unchanged.
            If plantilla Is Nothing Then Exit Sub
            Using stream As New MemoryStream(plantilla)
                v_pivotGridCubo.RestoreLayoutFromStream(stream)
            End Using
            ' Copying the selected name into the name box makes a later save match
            ' LookUpEditPlantillas.Text, so that save updates this template instead of creating a
            ' new one.
            TextEditNombrePlantilla.Text = LookUpEditPlantillas.Text
            registraLogConeccionyAccion(vg_usuario, "Recuperó la plantilla " & LookUpEditPlantillas.Text & " del cubo " & v_pivotGridCuboNombreNegocio)
        Catch ex As BusinessP360Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "Error")
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub

    Private Sub SimpleButtonGrabarPlantilla_Click(sender As Object, e As EventArgs) Handles SimpleButtonGrabarPlantilla.Click
        Try
            If Not cuboAsociado() Then Exit Sub
            Dim nombre As String = TextEditNombrePlantilla.Text.Trim()
            If nombre = String.Empty Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_informacionIncompleta, "Ingrese el nombre de la plantilla a grabar.", String.Empty, "Alerta")
                Exit Sub
            End If
            'si el nombre es el de la plantilla seleccionada se actualiza, si no se crea una nueva
            Dim codigo As Integer = If(nombre = LookUpEditPlantillas.Text, codigoPlantillaSeleccionada(), 0)
            Using stream As New MemoryStream()
                v_pivotGridCubo.SaveLayoutToStream(stream)
                ' SaveLayoutToStream leaves the position at the end. Rewinding lets the database
                ' call read the stream from its first byte.
                stream.Position = 0
                DB_registraoActualizarPlantillaCubosInformacion(codigo, nombre, v_pivotGridCuboNombreNegocio, stream, vg_usuario, v_pivotGridCuboNombreNegocio, If(codigo > 0, "ACTUALIZAR", "NUEVO"))
            End Using
            registraLogConeccionyAccion(vg_usuario, "Grabó la plantilla " & nombre & " del cubo " & v_pivotGridCuboNombreNegocio)
            ' Reloading makes a new template appear in the list. It also clears the selection, as
            ' refrescaListadoPlantillas does every time.
            refrescaListadoPlantillas()
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_informacionGrabadaexitosamente, nombre, String.Empty, "Informacion")
        Catch ex As BusinessP360Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "Error")
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub

    Private Sub SimpleButtonEliminarPlantilla_Click(sender As Object, e As EventArgs) Handles SimpleButtonEliminarPlantilla.Click
        Try
            Dim codigo As Integer = codigoPlantillaSeleccionada()
            If codigo <= 0 Then
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_informacionIncompleta, "Seleccione la plantilla a eliminar.", String.Empty, "Alerta")
                Exit Sub
            End If
            ' Any answer other than Yes cancels the delete before any database call. The dialog
            ' caption shows the cube name.
            If MessageBox.Show("¿Desea eliminar la plantilla " & LookUpEditPlantillas.Text & "?", v_pivotGridCuboNombreNegocio, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
            DB_EliminaPlantillaCubosInformacion(codigo)
            ' The log line reads LookUpEditPlantillas.Text before the reload two lines below
            ' clears the selection. If this order is swapped, the logged name is lost.
            registraLogConeccionyAccion(vg_usuario, "Eliminó la plantilla " & LookUpEditPlantillas.Text & " del cubo " & v_pivotGridCuboNombreNegocio)
            TextEditNombrePlantilla.Text = String.Empty
            refrescaListadoPlantillas()
        Catch ex As BusinessP360Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "Error")
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub

    Private Sub SimpleButtonImprimirCubo_Click(sender As Object, e As EventArgs) Handles SimpleButtonImprimirCubo.Click
        Try
            If Not cuboAsociado() OrElse v_printableComponentLink Is Nothing Then Exit Sub
            ' The document is rebuilt from the grid's current state before the preview, so a
            ' layout restored just before is what appears.
            v_printableComponentLink.CreateDocument()
            v_printableComponentLink.ShowPreview()
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub

End Class
