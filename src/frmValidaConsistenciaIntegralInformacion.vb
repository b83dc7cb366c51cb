Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports System.Net.Mail
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraSplashScreen
Imports Newtonsoft.Json
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors.Repository
Imports System.Data.SqlClient
Imports System.Text
Imports Seguridad

Public Class frmValidaConsistenciaIntegralInformacion
    Private oRedimensionarP360 As New RedimensionarP360

    Private Sub frmValidaConsistenciaIntegralInformacion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Ajustar el ancho del formulario
            RedimensionarAnchoFormulario()

            oRedimensionarP360.FindAllControls(Me)

            'trace de acceso a esta opción
            registraLogConeccionyAccion(vg_usuario, "Validación Consistencia Integral Información")
            ' Mono empties this DataMember in InitializeComponent, where its parent BindingSource is not
            ' bound yet; set again here, the grid shows the rows of the table.
            TvalidacionesIntegralesprocesosBindingSource.DataMember = "t_validaciones_Integrales_procesos"
            ' The table must be filled before validarInformacionInterfase, which sets the status
            ' line from its row count. ClearBeforeFill is set, so each Fill replaces the rows
            ' instead of adding to them.
            Me.T_validaciones_Integrales_procesosTableAdapter.Fill(Me.DS_t_validaciones_Integrales_procesos.t_validaciones_Integrales_procesos)


            validarInformacionInterfase()
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionProceso, LeeExcepcion(ex), String.Empty, "Error")
        End Try
    End Sub
    'permite redimensionar el formulario en un valor diferente al que se genera así se cargue con información
    Private Sub RedimensionarAnchoFormulario()
        Try
            ' Obtener el tamaño real del área de trabajo (sin barra de tareas)
            Dim screenWidth As Integer = My.Computer.Screen.WorkingArea.Width
            Dim screenHeight As Integer = My.Computer.Screen.WorkingArea.Height

            ' Calcular el ancho como un porcentaje del ancho disponible (85% del ancho de trabajo)
            Dim formWidth As Integer = screenWidth * 0.85 ' Ajusta el valor 0.85 si es necesario
            ' The width is a Double converted to Integer. For example, 1920 * 0.85 = 1632. The
            ' height is kept as it is.
            Dim formHeight As Integer = Me.Height ' Mantener la altura actual del formulario

            'Establecer el ancho sin afectar la altura
            Me.Width = formWidth

            ' Calcular la posición horizontal para centrarlo sin afectar la altura
            Dim posX As Integer = (screenWidth - formWidth) / 2
            ' The divisions give Doubles that are rounded to Integer. For example, (1920 - 1632) /
            ' 2 = 144. A form taller than the working area gets a negative posY. StartPosition
            ' must become Manual, otherwise the designer's CenterScreen replaces this Location.
            Dim posY As Integer = (screenHeight - formHeight) / 2

            ' Permitir cambiar la posición del formulario
            Me.StartPosition = FormStartPosition.Manual
            ' Establecer la ubicación del formulario en el centro
            Me.Location = New Point(My.Computer.Screen.WorkingArea.Left + posX, My.Computer.Screen.WorkingArea.Top + posY)

            ' Ajustar el tamaño y la posición de los controles dentro del formulario
            oRedimensionarP360.ResizeAllControls(Me)
        Catch ex As Exception
            despliegaAlertaP360yMessageBox(Me, "Error al redimensionar formulario", LeeExcepcion(ex), String.Empty, "Error")

        End Try

    End Sub

    Private Sub btnRefrescar_Click(sender As Object, e As EventArgs) Handles btnRefrescar.Click

        ' The outer Finally closes the wait form on every path, including the permission-denied
        ' branch, which does not close it itself.
        Try
            Try
                'muestra wait form
                abrirP360WaitForm(My.Resources.Resources.mensaje_recopilandoInformacionValidacion)

                'verifica seguridad acorde con el formulario
                If oRetrieveSecurity.CheckSecurityPermission2("OperadorGeneralSistemaFunc") Then

                    Dim v_tipo_error As String = Nothing 'esta variable no se usa en este caso

                    'el proceso se ejecuta para todo t_validaciones_Integrales_procesos 
                    'para un registro específico usar su ID
                    'el parámetro se deja en codigo para que el filtro solo se efectue para este caso
                    Dim v_total_validaciones_realizadas As Integer

                    v_total_validaciones_realizadas = DB_ValidaConsistenciaIntegralInformacion(0, "VALIDACION_INTEGRAL_P360")
                    'refresca datos
                    Me.T_validaciones_Integrales_procesosTableAdapter.Fill(Me.DS_t_validaciones_Integrales_procesos.t_validaciones_Integrales_procesos)
                    'validando resultados
                    validarInformacionInterfase()
                    cerrarP360WaitForm()

                Else

                    despliegaAlertaP360yMessageBox(Me, RetrieveSecurity.DataLayer.GetString("Mensaje Informativo"), RetrieveSecurity.DataLayer.GetString("No tiene Permiso para esta opción, Solicite acceso al Administrador"), String.Empty, "Alerta")

                End If

            Catch ex As BusinessP360Exception
                ' VB uses the first Catch that matches, so BusinessP360Exception must stay above
                ' the general Exception handler to keep its own message.
                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorEjecucionProceso, ex.errorP360Mensaje, String.Empty, "error")

            Catch ex As Exception
                cerrarP360WaitForm()
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionProceso, LeeExcepcion(ex), String.Empty, "Error")

            End Try
        Finally
            cerrarP360WaitForm()
        End Try


    End Sub


    ''' <summary>
    ''' Opens the wait form and closes it again in its Finally, so it can be called with or without
    ''' a wait form already shown.
    ''' </summary>
    Private Sub validarInformacionInterfase()
        Try
            Try

                abrirP360WaitForm(My.Resources.mensaje_recopilandoInformacionValidacion)
                'si hay datos involucra alerta en el mensaje
                If DS_t_validaciones_Integrales_procesos.Tables(0).Rows.Count > 0 Then
                    Label_TituloGridenForm.Text = "Error de validación de integridad de información Administrador debe corregir, acorde a las instucciones del reporte"
                    Label_TituloGridenForm.ForeColor = Color.Red
                Else
                    Label_TituloGridenForm.Text = "validación efectuada correctamente"
                    Label_TituloGridenForm.ForeColor = Color.Blue
                End If

            Catch ex As Exception
                despliegaAlertaP360yMessageBox(Me, My.Resources.mensaje_errorValidacionProceso, LeeExcepcion(ex), String.Empty, "Error")

            End Try
        Finally
            cerrarP360WaitForm()
        End Try


    End Sub

    ''' <summary>
    ''' This also runs when the Width is set during Load.
    ''' </summary>
    Private Sub frmValidaConsistenciaIntegralInformacion_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        oRedimensionarP360.ResizeAllControls(Me)
    End Sub
End Class
