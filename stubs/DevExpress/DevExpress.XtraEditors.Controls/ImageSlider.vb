' Plain stand-in for DevExpress (DevExpress.XtraEditors.Controls): image slider over a picture box, not the vendor's product.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress.XtraEditors.Controls

    ''' <summary>Shows one image of its list at a time; arrows and the slide timer move it, ImageChanged follows.</summary>
    Public Class ImageSlider
        Inherits PictureBox
        Implements ISupportInitialize

        Private _index As Integer = -1
        Private ReadOnly _timer As New Timer()
        Private ReadOnly _prev As New Button With {.Text = "<", .Width = 28, .Dock = DockStyle.Left, .FlatStyle = FlatStyle.Flat}
        Private ReadOnly _next As New Button With {.Text = ">", .Width = 28, .Dock = DockStyle.Right, .FlatStyle = FlatStyle.Flat}

        Public Sub New()
            SizeMode = PictureBoxSizeMode.Zoom
            Controls.Add(_prev)
            Controls.Add(_next)
            AddHandler _prev.Click, Sub(s, e) SlidePrev()
            AddHandler _next.Click, Sub(s, e) SlideNext()
            AddHandler _timer.Tick, Sub(s, e) If AutoSlide = AutoSlide.Backward Then SlidePrev() Else SlideNext()
            AddHandler Images.ListChanged, Sub(s, e) If _index < 0 AndAlso Images.Count > 0 Then CurrentImageIndex = 0 Else ShowCurrent()
        End Sub

        Public ReadOnly Property Images As New BindingList(Of Image)
        Public Property AllowLooping As Boolean
        ''' <summary>
        ''' AnimationTime is only stored. The image changes at once in this stub, while DevExpress
        ''' animates the slide over this time.
        ''' </summary>
        Public Property AnimationTime As Integer
        Public Property ScrollButtonFadeAnimationTime As Integer
        ''' <summary>
        ''' ScrollButtonVisibility is only stored. Both arrow buttons always show here, while
        ''' DevExpress hides them when it is False.
        ''' </summary>
        Public Property ScrollButtonVisibility As DevExpress.Utils.DefaultBoolean
        Public Property LayoutMode As Integer
        Public Shadows Property BorderStyle As BorderStyles

        Private _autoSlide As AutoSlide
        Public Property AutoSlide As AutoSlide
            Get
                Return _autoSlide
            End Get
            Set(value As AutoSlide)
                _autoSlide = value
                _timer.Enabled = value <> AutoSlide.None AndAlso Not DesignMode
            End Set
        End Property

        Public Property AutoSlideInterval As Integer
            Get
                Return _timer.Interval
            End Get
            Set(value As Integer)
                _timer.Interval = Math.Max(1, value)
            End Set
        End Property

        Public Property CurrentImageIndex As Integer
            Get
                Return _index
            End Get
            Set(value As Integer)
                If Images.Count = 0 Then value = -1 Else value = Math.Max(0, Math.Min(value, Images.Count - 1))
                If value = _index Then
                    ShowCurrent()
                    Return
                End If
                _index = value
                ShowCurrent()
                RaiseEvent ImageChanged(Me, New ImageChangedEventArgs(value))
            End Set
        End Property

        Public ReadOnly Property CurrentImage As Image
            Get
                If _index < 0 OrElse _index >= Images.Count Then Return Nothing
                Return Images(_index)
            End Get
        End Property

        Public Event ImageChanged As ImageChangedEventHandler

        Private Sub ShowCurrent()
            MyBase.Image = CurrentImage
        End Sub

        Public Sub SlideNext()
            If Images.Count = 0 Then Return
            If _index + 1 < Images.Count Then
                CurrentImageIndex = _index + 1
            ElseIf AllowLooping Then
                CurrentImageIndex = 0
            End If
        End Sub

        Public Sub SlidePrev()
            If Images.Count = 0 Then Return
            If _index > 0 Then
                CurrentImageIndex = _index - 1
            ElseIf AllowLooping Then
                CurrentImageIndex = Images.Count - 1
            End If
        End Sub


        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
