' Plain stand-in for DevExpress (DevExpress.XtraBars.Alerter): alert windows, not the vendor's product.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress.XtraBars.Alerter

    Public Enum AlertButtonStyle
        Button = 0
        CheckButton = 1
    End Enum

    Public Class AlertButton
        Public Sub New()
        End Sub
        Public Sub New(image As Image)
            Me.Image = image
        End Sub
        Public Sub New(image As Image, style As AlertButtonStyle)
            Me.Image = image : Me.Style = style
        End Sub
        Public Property Image As Image
        Public Property Style As AlertButtonStyle
        Public Property Down As Boolean
        Public Property Hint As String
        Public Property Name As String
        Public Property Visible As Boolean = True
    End Class

    Public Class AlertInfo
        Public Sub New(caption As String, text As String)
            Me.Caption = caption : Me.Text = text
        End Sub
        Public Sub New(caption As String, text As String, image As Image)
            Me.New(caption, text)
            Me.Image = image
        End Sub
        Public Sub New(caption As String, text As String, hotTrackedText As String, image As Image, tag As Object)
            Me.New(caption, text, image)
            Me.HotTrackedText = hotTrackedText : Me.Tag = tag
        End Sub
        Public Property Caption As String
        Public Property Text As String
        Public Property HotTrackedText As String
        Public Property Image As Image
        Public Property Tag As Object
    End Class

    Public Class AlertButtonClickEventArgs
        Inherits EventArgs
        Public Sub New(button As AlertButton, info As AlertInfo)
            Me.Button = button : Me.Info = info
        End Sub
        Public ReadOnly Property Button As AlertButton
        Public ReadOnly Property Info As AlertInfo
        Public ReadOnly Property ButtonName As String
            Get
                Return If(Button Is Nothing, "", Button.Name)
            End Get
        End Property
    End Class

    Public Class AlertButtonDownChangedEventArgs
        Inherits AlertButtonClickEventArgs
        Public Sub New(button As AlertButton, info As AlertInfo)
            MyBase.New(button, info)
        End Sub
        Public ReadOnly Property Down As Boolean
            Get
                Return Button IsNot Nothing AndAlso Button.Down
            End Get
        End Property
    End Class

    Public Delegate Sub AlertButtonClickEventHandler(sender As Object, e As AlertButtonClickEventArgs)
    Public Delegate Sub AlertButtonDownChangedEventHandler(sender As Object, e As AlertButtonDownChangedEventArgs)

    Public Class AlertClickEventArgs
        Inherits EventArgs
        Public Sub New(info As AlertInfo)
            Me.Info = info
        End Sub
        Public ReadOnly Property Info As AlertInfo
    End Class

    ''' <summary>Shows each alert as a small window at the lower right of the screen that closes itself.</summary>
    Public Class AlertControl
        Inherits Component

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>
        ''' Buttons, AllowHtmlText, AppearanceCaption and AppearanceText are kept but never read by
        ''' Show, so these alerts show plain text and none of the buttons, unlike DevExpress alert
        ''' windows.
        ''' </summary>
        Public ReadOnly Property Buttons As New List(Of AlertButton)
        Public Property AutoFormDelay As Integer = 7000
        Public Property AllowHtmlText As Boolean
        Public Property ShowCloseButton As Boolean = True
        Public ReadOnly Property AppearanceCaption As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearanceText As New DevExpress.Utils.AppearanceObject()
        Public Event ButtonClick As AlertButtonClickEventHandler
        Public Event ButtonDownChanged As AlertButtonDownChangedEventHandler
        Public Event AlertClick As EventHandler(Of AlertClickEventArgs)
        Private Shared _open As Integer

        Public Sub Show(owner As Form, info As AlertInfo)
            ' HotTrackedText and Tag are dropped here, and AlertClick later gets a new AlertInfo
            ' holding only caption, text and image instead of the object passed in.
            Show(owner, info.Caption, info.Text, info.Image)
        End Sub
        Public Sub Show(owner As Form, caption As String, text As String)
            Show(owner, caption, text, Nothing)
        End Sub
        ''' <summary>
        ''' The owner argument is never used, and every alert goes to the working area of the
        ''' primary screen.
        ''' </summary>
        Public Sub Show(owner As Form, caption As String, text As String, image As Image)
            Dim f As New Form With {.FormBorderStyle = FormBorderStyle.FixedToolWindow, .ShowInTaskbar = False, .TopMost = True,
                .StartPosition = FormStartPosition.Manual, .Size = New Size(340, 130), .Text = caption, .Enabled = False}
            Dim pic As New PictureBox With {.Image = image, .Dock = DockStyle.Left, .Width = If(image Is Nothing, 0, 48), .SizeMode = PictureBoxSizeMode.Zoom}
            Dim lbl As New Label With {.Text = text, .Dock = DockStyle.Fill, .Padding = New Padding(6)}
            f.Controls.Add(lbl)
            f.Controls.Add(pic)
            Dim wa = Screen.PrimaryScreen.WorkingArea
            f.Location = New Point(wa.Right - f.Width - 8, wa.Bottom - (f.Height + 8) * (_open + 1))
            _open += 1
            Dim t As New Timer With {.Interval = Math.Max(1000, AutoFormDelay)}
            AddHandler t.Tick, Sub(s, e)
                                   t.Stop()
                                   t.Dispose()
                                   If Not f.IsDisposed Then f.Close()
                               End Sub
            AddHandler f.FormClosed, Sub(s, e)
                                         _open = Math.Max(0, _open - 1)
                                         f.Dispose()
                                     End Sub
            AddHandler lbl.Click, Sub(s, e) RaiseEvent AlertClick(Me, New AlertClickEventArgs(New AlertInfo(caption, text, image)))
            ' The alert doesn't take the focus, as DevExpress alerts: Mono focuses every form it shows (it doesn't read
            ' ShowWithoutActivation) unless it can't take the focus, so the alert is enabled once shown.
            f.Show()
            f.Enabled = True
            t.Start()
        End Sub

        ''' <summary>
        ''' ButtonClick and ButtonDownChanged fire only through this method, since Show draws no
        ''' buttons; a CheckButton's Down flips after ButtonClick and before ButtonDownChanged.
        ''' </summary>
        Public Sub RaiseButtonClick(button As AlertButton, info As AlertInfo)
            RaiseEvent ButtonClick(Me, New AlertButtonClickEventArgs(button, info))
            If button IsNot Nothing AndAlso button.Style = AlertButtonStyle.CheckButton Then
                button.Down = Not button.Down
                RaiseEvent ButtonDownChanged(Me, New AlertButtonDownChangedEventArgs(button, info))
            End If
        End Sub
    End Class

End Namespace
