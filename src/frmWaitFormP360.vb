''' <summary>
''' Formulario de espera de la plataforma P360° que muestra oSplashScreenManagerP360
''' (abrirP360WaitForm, establecertituloP360WaitForm, cerrarP360WaitForm).
''' </summary>
Public Class frmWaitFormP360

    Public Sub New()
        InitializeComponent()
        Me.ProgressPanel1.AutoHeight = True
    End Sub

    Public Overrides Sub SetCaption(ByVal caption As String)
        MyBase.SetCaption(caption)
        Me.ProgressPanel1.Caption = caption
    End Sub

    Public Overrides Sub SetDescription(ByVal description As String)
        MyBase.SetDescription(description)
        Me.ProgressPanel1.Description = description
    End Sub

End Class
