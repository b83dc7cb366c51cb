' Plain stand-in for DevExpress (DevExpress.XtraWaitForm): wait form and progress panel, not the vendor's product.
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress.XtraWaitForm

    ''' <summary>A caption over a description, with a moving bar.</summary>
    Public Class ProgressPanel
        Inherits Panel
        Private ReadOnly _caption As New Label With {.Dock = DockStyle.Top, .Height = 22, .Font = New Font(SystemFonts.DefaultFont, FontStyle.Bold), .Text = "Please Wait"}
        Private ReadOnly _description As New Label With {.Dock = DockStyle.Top, .Height = 20, .Text = "Loading ..."}
        Private ReadOnly _bar As New ProgressBar With {.Dock = DockStyle.Bottom, .Height = 10, .Style = ProgressBarStyle.Marquee}

        Public Sub New()
            Controls.Add(_bar)
            Controls.Add(_description)
            Controls.Add(_caption)
            Padding = New Padding(8)
        End Sub

        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearanceCaption As New DevExpress.Utils.AppearanceObject()
        Public Property AutoHeight As Boolean
        Public Property ShowCaption As Boolean = True
        Public Property ContentAlignment As System.Drawing.ContentAlignment

        Public Property Caption As String
            Get
                Return _caption.Text
            End Get
            Set(value As String)
                _caption.Text = value
            End Set
        End Property

        Public Property Description As String
            Get
                Return _description.Text
            End Get
            Set(value As String)
                _description.Text = value
            End Set
        End Property
    End Class

    ''' <summary>A small borderless window shown by the splash screen manager.</summary>
    Public Class WaitForm
        Inherits DevExpress.XtraEditors.XtraForm

        Public Sub New()
            FormBorderStyle = FormBorderStyle.FixedSingle
            ControlBox = False
            ShowInTaskbar = False
            StartPosition = FormStartPosition.CenterScreen
        End Sub

        ''' <summary>
        ''' Shown without the keyboard focus, as under DevExpress (keys typed while it shows reach the focused control): under
        ''' Mono, Form.SetVisibleCore focuses every form it shows (ShowWithoutActivation is not read on X11), unless it is disabled.
        ''' </summary>
        Protected Overrides Sub SetVisibleCore(value As Boolean)
            Enabled = Not value
            MyBase.SetVisibleCore(value)
            Enabled = True
        End Sub

        Public Overridable Sub SetCaption(caption As String)
            Text = caption
        End Sub

        Public Overridable Sub SetDescription(description As String)
        End Sub

        Public Overridable Sub ProcessCommand(cmd As [Enum], arg As Object)
        End Sub
    End Class

End Namespace
