''' <summary>
''' Hosts the look-and-feel configuration user control in a form sized from that control. Load shows
''' a wait form, registers every control with the resizer, sets the form size and logs the user's
''' entry; each later Resize asks the same resizer to rescale the controls. Business exceptions are
''' reported by their own message and other exceptions through LeeExcepcion, and Finally closes the
''' wait form.
''' </summary>
Public Class frmUCLookandFeelP360
    ''' <summary>
    ''' One instance shared by both handlers, so Resize calls ResizeAllControls on the same object
    ''' that FindAllControls was called on during load.
    ''' </summary>
    Dim oRedimensionarP360 As New Module_ClasesP360.RedimensionarP360()

    Private Sub frmUCLookandFeelP360_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cargainicialformulario()
    End Sub
    Public Sub cargainicialformulario()
        Dim t_size As New System.Drawing.Size
        Try

            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
            t_size.Width = UserControlConfiguracionLookandFeelPharma360.Size.Width
            ' The height gets 30 extra, so an 800 by 600 control gives an 800 by 630 form.
            t_size.Height = UserControlConfiguracionLookandFeelPharma360.Size.Height + 30
            ' Runs before the Size assignment below, because changing Size raises Resize, which
            ' calls ResizeAllControls.
            oRedimensionarP360.FindAllControls(Me)
            Me.Size = t_size
            registraLogConeccionyAccion(vg_usuario, "Ingresó a interface de frmUCLookandFeelP360")
        Catch exP360 As Module_rutinasGlobalesPharma360.BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso, exP360.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            cerrarP360WaitForm()
        End Try
    End Sub
    '*******************************************************************
    '** Evento de Redimensionamiento del Contenedor
    '*******************************************************************
    Private Sub frmUCLookandFeelP360_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Try
            abrirP360WaitForm(My.Resources.mensaje_procesandoInformacion)
            oRedimensionarP360.ResizeAllControls(Me)
        Catch exP360 As Module_rutinasGlobalesPharma360.BusinessP360Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso, exP360.errorP360Mensaje, String.Empty, "error")
        Catch ex As Exception
            cerrarP360WaitForm()
            despliegaAlertaP360yMessageBox(Me.Container, My.Resources.mensaje_errorEjecucionProceso, LeeExcepcion(ex), String.Empty, "Error")
        Finally
            ' Closes the wait form after each resize, whether or not rescaling threw.
            cerrarP360WaitForm()
        End Try
    End Sub
 
End Class
