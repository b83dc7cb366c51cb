' Plain stand-in for DevExpress (DevExpress.XtraSplashScreen): the wait form manager, not the vendor's product.
Imports System.Windows.Forms

Namespace DevExpress.XtraSplashScreen

    Public Class SplashFormProperties
        Public Property UseFadeInEffect As Boolean
    End Class

    Public Enum SplashFormStartPosition
        [Default] = 0
        Manual = 1
    End Enum

    ''' <summary>Shows a wait form of the given type as a small window on top, with its caption and description.</summary>
    Public Class SplashScreenManager
        Inherits System.ComponentModel.Component

        Private ReadOnly _formType As Type
        Private _form As Form

        Public Sub New()
        End Sub
        Public Sub New(formType As Type, properties As SplashFormProperties)
            _formType = formType
            Me.Properties = properties
        End Sub
        Public Sub New(parentForm As Form, formType As Type, useFadeIn As Boolean, useFadeOut As Boolean)
            _formType = formType
            Me.ParentForm = parentForm
        End Sub

        Public Property Properties As SplashFormProperties
        Public Property ParentForm As Form
        Public Property SplashFormStartPosition As SplashFormStartPosition

        Public ReadOnly Property IsSplashFormVisible As Boolean
            Get
                Return _form IsNot Nothing AndAlso Not _form.IsDisposed AndAlso _form.Visible
            End Get
        End Property

        ''' <summary>
        ''' The form is shown on the calling thread and repaints only through DoEvents in Paint,
        ''' unlike the library, which runs wait forms on a separate thread; SplashFormStartPosition
        ''' and the fade flags are ignored here, and the form always opens centred on the screen.
        ''' </summary>
        Public Sub ShowWaitForm()
            If IsSplashFormVisible Then Return
            Dim t = If(_formType, GetType(DevExpress.XtraWaitForm.WaitForm))
            _form = DirectCast(Activator.CreateInstance(t), Form)
            _form.StartPosition = FormStartPosition.CenterScreen
            _form.ShowInTaskbar = False
            _form.TopMost = True
            _form.Show()
            Paint()
        End Sub

        ''' <summary>Lets the window appear and repaint while the caller keeps the thread busy (a key it lets through may close it).</summary>
        Private Sub Paint()
            If _form Is Nothing OrElse _form.IsDisposed Then Return
            Application.DoEvents()
            _form?.Refresh()
        End Sub

        Public Sub CloseWaitForm()
            If _form Is Nothing Then Return
            Dim f = _form
            _form = Nothing
            If Not f.IsDisposed Then
                f.Close()
                f.Dispose()
            End If
        End Sub

        Public Sub SetWaitFormCaption(caption As String)
            Dim w = TryCast(_form, DevExpress.XtraWaitForm.WaitForm)
            If w IsNot Nothing Then w.SetCaption(caption) : Paint()
        End Sub

        Public Sub SetWaitFormDescription(description As String)
            Dim w = TryCast(_form, DevExpress.XtraWaitForm.WaitForm)
            If w IsNot Nothing Then w.SetDescription(description) : Paint()
        End Sub



        Public Shared Sub CloseForm()
            [Default].CloseWaitForm()
        End Sub

        ''' <summary>
        ''' throwException is ignored: with no form open, this simply returns.
        ''' </summary>
        Public Shared Sub CloseForm(throwException As Boolean)
            [Default].CloseWaitForm()
        End Sub

        Private Sub ShowFormOf(formType As Type)
            If IsSplashFormVisible Then Return
            _form = DirectCast(Activator.CreateInstance(formType), Form)
            _form.StartPosition = FormStartPosition.CenterScreen
            _form.TopMost = True
            _form.Show()
            Paint()
        End Sub

        Private Shared ReadOnly _default As New SplashScreenManager()
        Public Shared ReadOnly Property [Default] As SplashScreenManager
            Get
                Return _default
            End Get
        End Property
    End Class

End Namespace
