' Plain stand-in for DevExpress (DevExpress.XtraEditors): forms, user controls, panels, labels, buttons and message box, not the vendor's product.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel

Namespace DevExpress.XtraEditors

    Public Enum ImageLocation
        [Default] = 0
        TopLeft = 1
        TopCenter = 2
        TopRight = 3
        MiddleLeft = 4
        MiddleCenter = 5
        MiddleRight = 6
        BottomLeft = 7
        BottomCenter = 8
        BottomRight = 9
    End Enum

    Public Enum ImageAlignToText
        None = 0
        LeftTop = 1
        LeftCenter = 2
        LeftBottom = 3
        RightTop = 4
        RightCenter = 5
        RightBottom = 6
        TopLeft = 7
        TopCenter = 8
        TopRight = 9
        BottomLeft = 10
        BottomCenter = 11
        BottomRight = 12
    End Enum

    Public Enum LabelAutoSizeMode
        [Default] = 0
        None = 1
        Horizontal = 2
        Vertical = 3
    End Enum

    Public Enum LineLocation
        [Default] = 0
        Center = 1
        Bottom = 2
        Top = 3
        Left = 4
        Right = 5
    End Enum

    Public Enum LabelLineOrientation
        [Default] = 0
        Horizontal = 1
        Vertical = 2
    End Enum

    Public Enum LineStyle
        Solid = 0
        Dash = 1
        Dot = 2
        DashDot = 3
        DashDotDot = 4
    End Enum

    Public Enum TileItemContentAlignment
        [Default] = 0
        TopLeft = 1
        TopCenter = 2
        TopRight = 3
        MiddleLeft = 4
        MiddleCenter = 5
        MiddleRight = 6
        BottomLeft = 7
        BottomCenter = 8
        BottomRight = 9
        Manual = 10
    End Enum

    Public Enum TileItemImageScaleMode
        [Default] = 0
        NoScale = 1
        Stretch = 2
        StretchHorizontal = 3
        StretchVertical = 4
        ZoomInside = 5
        ZoomOutside = 6
        Squeeze = 7
    End Enum

    Public Class SimpleButtonImageOptions
        Inherits ImageOptionsBase
        Public Property Location As ImageLocation
        Public Property ImageToTextAlignment As ImageAlignToText
        Public Property AllowGlyphSkinning As DefaultBoolean
    End Class

    Public Class FormIconOptions
        Public Property Icon As Icon
        Public Property Image As Image
        Public Property SvgImage As Svg.SvgImage
    End Class

    Friend Module AppearanceLink
        ''' <summary>Keeps a control's colours and font in step with an appearance set on it; the control takes its font.</summary>
        Public Sub Link(a As AppearanceObject, c As Control)
            c.Font = a.Font
            AddHandler a.Changed, Sub(s, e) a.ApplyTo(c)
        End Sub
    End Module

    ''' <summary>A form; the program's windows derive from it.</summary>
    Public Class XtraForm
        Inherits Form

        Public Sub New()
            AppearanceLink.Link(Appearance, Me)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public ReadOnly Property IconOptions As New FormIconOptions()

        Protected Overrides Sub OnLoad(e As EventArgs)
            ' Only IconOptions.Icon is applied, and only once at load; an Image or SvgImage in
            ' IconOptions is ignored in this stub, whereas DevExpress uses either one as the form
            ' icon.
            If IconOptions.Icon IsNot Nothing Then Icon = IconOptions.Icon
            MyBase.OnLoad(e)
        End Sub
        ''' <summary>
        ''' FormBorderEffect is only stored in this stub; DevExpress draws the chosen effect, such
        ''' as a shadow or glow, around the form.
        ''' </summary>
        Public Property FormBorderEffect As FormBorderEffect

        ''' <summary>A maximized form takes the screen's working area itself: with no window manager nothing else does.</summary>
        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            If WindowState = FormWindowState.Maximized Then
                Dim r = Screen.FromControl(Me).WorkingArea
                x = r.X : y = r.Y : width = r.Width : height = r.Height
            End If
            MyBase.SetBoundsCore(x, y, width, height, specified)
        End Sub

        ''' <summary>
        ''' This always returns True and raises no Validating or Validated events, so a cancelled
        ''' validation goes unnoticed, unlike ContainerControl.Validate, which returns False when a
        ''' control's validation is cancelled.
        ''' </summary>
        Public Shadows Function Validate() As Boolean
            Return ActiveEditor.Commit(Me)
        End Function
    End Class

    Public Class XtraUserControl
        Inherits UserControl

        Public Sub New()
            AppearanceLink.Link(Appearance, Me)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()

        ' A font set on the placed control scales its children, not its own bounds, as under .NET (Mono scales both).
        Protected Overrides Sub OnFontChanged(e As EventArgs)
            Dim b = Bounds
            MyBase.OnFontChanged(e)
            Bounds = b
        End Sub

        ''' <summary>
        ''' As in XtraForm, this always returns True and raises no validation events.
        ''' </summary>
        Public Shadows Function Validate() As Boolean
            Return ActiveEditor.Commit(Me)
        End Function
    End Class

    ''' <summary>
    ''' Validate of the stand-in forms and user controls (Mono does not implement ContainerControl.Validate): the value of
    ''' the active editor is written to the data it is bound to; a grid posts its open cell editor and its modified row.
    ''' </summary>
    Friend Module ActiveEditor
        Public Function Commit(container As ContainerControl) As Boolean
            Dim c = container.ActiveControl
            While TypeOf c Is ContainerControl AndAlso DirectCast(c, ContainerControl).ActiveControl IsNot Nothing
                c = DirectCast(c, ContainerControl).ActiveControl
            End While
            While c IsNot Nothing AndAlso c IsNot container
                For Each b As Binding In c.DataBindings
                    b.WriteValue()
                Next
                Dim v = If(TypeOf c Is DevExpress.XtraGrid.GridControl, TryCast(DirectCast(c, DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Base.ColumnView), Nothing)
                If v IsNot Nothing Then v.PostFocusedRow()
                c = c.Parent
            End While
            Return True
        End Function
    End Module

    ''' <summary>A panel that keeps its appearance and border settings.</summary>
    Public Class PanelControl
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize
        Private Sub ISupportInitialize_BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Private Sub ISupportInitialize_EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Sub New()
            AppearanceLink.Link(Appearance, Me)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public Property AllowTouchScroll As Boolean
        Public Property FireScrollEventOnMouseWheel As Boolean
        Private _border As Global.DevExpress.XtraEditors.Controls.BorderStyles = Global.DevExpress.XtraEditors.Controls.BorderStyles.Default
        Public Shadows Property BorderStyle As Global.DevExpress.XtraEditors.Controls.BorderStyles
            Get
                Return _border
            End Get
            Set(value As Global.DevExpress.XtraEditors.Controls.BorderStyles)
                _border = value
                ' Every style except NoBorder becomes a single flat line in this stub, Default
                ' included, whereas DevExpress draws each BorderStyles value in its own way, such
                ' as Simple, Flat, Style3D or skinned.
                MyBase.BorderStyle = If(value = Global.DevExpress.XtraEditors.Controls.BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements System.ComponentModel.ISupportInitialize
        Private Sub ISupportInitialize_BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Private Sub ISupportInitialize_EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Sub New()
            AppearanceLink.Link(Appearance, Me)
            AppearanceLink.Link(AppearanceCaption, Me)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceCaption As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public ReadOnly Property CaptionImageOptions As New ImageOptionsBase()
        Public ReadOnly Property CustomHeaderButtons As New ButtonsPanelControl.BaseButtonCollection()
        Public Property BorderStyle As Global.DevExpress.XtraEditors.Controls.BorderStyles
        Public Property AllowTouchScroll As Boolean
        Public Property FireScrollEventOnMouseWheel As Boolean
        ''' <summary>
        ''' CaptionLocation is only stored, so the caption stays at the top, whereas DevExpress
        ''' moves the header to the chosen side.
        ''' </summary>
        Public Property CaptionLocation As Locations
        Public Event CustomButtonClick As Global.DevExpress.XtraBars.Docking2010.BaseButtonEventHandler

        Private _showCaption As Boolean = True
        Private _caption As String = ""
        Public Property ShowCaption As Boolean
            Get
                Return _showCaption
            End Get
            Set(value As Boolean)
                _showCaption = value
                MyBase.Text = If(value, _caption, "")
            End Set
        End Property
        Public Overrides Property Text As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                MyBase.Text = If(_showCaption, value, "")
            End Set
        End Property

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Dim x = Width - 4
            ' Header buttons are built only once, when the control is created, and only
            ' GroupBoxButton items appear; later changes to the collection or to a button's
            ' Visible or Enabled never reach the screen, whereas DevExpress keeps the header in
            ' step with them.
            For Each b In CustomHeaderButtons.OfType(Of ButtonsPanelControl.GroupBoxButton)().Reverse()
                If Not b.Visible Then Continue For
                Dim gb = b
                Dim btn As New Button With {.Text = If(b.UseCaption, b.Caption, ""), .Image = b.ImageOptions.Image, .AutoSize = True, .Height = 20, .Enabled = b.Enabled, .FlatStyle = FlatStyle.Flat, .Anchor = AnchorStyles.Top Or AnchorStyles.Right}
                If String.IsNullOrEmpty(btn.Text) AndAlso btn.Image Is Nothing Then btn.Text = "..."
                Controls.Add(btn)
                x -= btn.Width + 2
                btn.Location = New Point(x, 0)
                btn.BringToFront()
                AddHandler btn.Click, Sub(s, e) PerformCustomButtonClick(gb)
            Next
        End Sub

        Public Sub PerformCustomButtonClick(button As ButtonPanel.IBaseButton)
            RaiseEvent CustomButtonClick(Me, New Global.DevExpress.XtraBars.Docking2010.BaseButtonEventArgs(button))
        End Sub
    End Class

    ''' <summary>A label; shows its text with its appearance.</summary>
    Public Class LabelControl
        Inherits Label

        Public Sub New()
            AppearanceLink.Link(Appearance, Me)
            AutoSize = True
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject()
        Public ReadOnly Property AppearanceHovered As New AppearanceObject()
        Public ReadOnly Property AppearancePressed As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public ReadOnly Property ImageOptions As New ImageOptionsBase()
        Public Property AllowHtmlString As Boolean

        Private _raw As String = ""
        ''' <summary>The text as set; with AllowHtmlString its formatting tags are not shown.</summary>
        Public Overrides Property Text As String
            Get
                Return _raw
            End Get
            Set(value As String)
                _raw = If(value, "")
                ' Formatting tags are stripped rather than rendered, and AllowHtmlString is read
                ' only here, so it has to be set before Text; DevExpress renders the tags and
                ' applies a later change to AllowHtmlString at once.
                MyBase.Text = If(AllowHtmlString, HtmlText.Strip(_raw), _raw)
            End Set
        End Property
        Public Property ImageAlignToText As ImageAlignToText
        Public Property LineLocation As LineLocation
        Public Property LineOrientation As LabelLineOrientation
        Public Property LineStyle As System.Drawing.Drawing2D.DashStyle
        ''' <summary>
        ''' LineVisible and the other line settings are only stored in this stub; when LineVisible
        ''' is True, DevExpress draws a line next to the text.
        ''' </summary>
        Public Property LineVisible As Boolean
        Public Property ToolTipController As ToolTipController
        Public Property SuperTip As SuperToolTip
        Public Property StyleController As Object

        Private _autoSizeMode As LabelAutoSizeMode = LabelAutoSizeMode.Default
        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _autoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                _autoSizeMode = value
                ' Vertical turns AutoSize off, so the label keeps its size; in DevExpress,
                ' Vertical wraps the text at the current width and grows the height to fit.
                AutoSize = (value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal)
            End Set
        End Property
    End Class

    ''' <summary>A push button; Click is the button's own.</summary>
    Public Class SimpleButton
        Inherits Button

        Public Sub New()
            AppearanceLink.Link(Appearance, Me)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject()
        Public ReadOnly Property AppearanceHovered As New AppearanceObject()
        Public ReadOnly Property AppearancePressed As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public ReadOnly Property ImageOptions As New SimpleButtonImageOptions()
        Public Property ButtonStyle As Global.DevExpress.XtraEditors.Controls.BorderStyles
        Public Property PaintStyle As Global.DevExpress.XtraEditors.Controls.PaintStyles
        ''' <summary>
        ''' AllowFocus is only stored, so the button still takes focus, unlike DevExpress, where
        ''' False keeps the button from being focused.
        ''' </summary>
        Public Property AllowFocus As Boolean = True
        Public Property AllowHtmlDraw As DefaultBoolean
        Public Property StyleController As Object
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipController As ToolTipController
        Public Property SuperTip As SuperToolTip
        Public Property DropDownControl As Object

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If ImageOptions.Image IsNot Nothing AndAlso Image Is Nothing Then
                Image = ImageOptions.Image
                TextImageRelation = TextImageRelation.ImageBeforeText
            End If
            ' Tooltips are registered only once, at creation, so a ToolTip or SuperTip set
            ' afterwards is not shown, whereas DevExpress shows the current value.
            If SuperTip IsNot Nothing Then
                ToolTipController.DefaultController.SetSuperTip(Me, SuperTip)
            ElseIf Not String.IsNullOrEmpty(ToolTip) Then
                ToolTipController.DefaultController.SetToolTip(Me, ToolTip)
            End If
        End Sub
    End Class

    ''' <summary>A toggle button: a check box shown as a button.</summary>
    Public Class CheckButton
        Inherits CheckBox

        Public Sub New()
            MyBase.Appearance = System.Windows.Forms.Appearance.Button
            AppearanceLink.Link(Appearance, Me)
        End Sub

        Public Shadows ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject()
        Public ReadOnly Property AppearanceHovered As New AppearanceObject()
        Public ReadOnly Property AppearancePressed As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public ReadOnly Property ImageOptions As New SimpleButtonImageOptions()
        Public Property ButtonStyle As Global.DevExpress.XtraEditors.Controls.BorderStyles
        Public Property PaintStyle As Global.DevExpress.XtraEditors.Controls.PaintStyles
        ''' <summary>
        ''' GroupIndex is only stored, so each CheckButton toggles on its own, whereas in DevExpress
        ''' at most one button among those with the same non-negative GroupIndex is checked.
        ''' </summary>
        Public Property GroupIndex As Integer = -1
        Public Property StyleController As Object
        Public Property ToolTip As String
        Public Property ToolTipController As ToolTipController
        Public Property SuperTip As SuperToolTip

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If ImageOptions.Image IsNot Nothing AndAlso Image Is Nothing Then
                Image = ImageOptions.Image
                TextImageRelation = TextImageRelation.ImageBeforeText
            End If
            If SuperTip IsNot Nothing Then
                ToolTipController.DefaultController.SetSuperTip(Me, SuperTip)
            ElseIf Not String.IsNullOrEmpty(ToolTip) Then
                ToolTipController.DefaultController.SetToolTip(Me, ToolTip)
            End If
        End Sub
    End Class

    Public Class SplitterControl
        Inherits Splitter
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
    End Class

    ''' <summary>One side of a split container: a panel with a caption and appearance.</summary>
    Public Class SplitGroupPanel
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize
        Private Sub ISupportInitialize_BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Private Sub ISupportInitialize_EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Public Sub New()
            Dock = DockStyle.Fill
            AppearanceLink.Link(Appearance, Me)
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceCaption As New AppearanceObject()
        Public Property ShowCaption As Boolean
        Public Property CaptionLocation As Locations
        Public Property MinSize As Integer
    End Class

    Public Enum SplitFixedPanel
        None = 0
        Panel1 = 1
        Panel2 = 2
    End Enum

    Public Enum SplitPanelVisibility
        Both = 0
        Panel1 = 1
        Panel2 = 2
    End Enum

    ''' <summary>Two panels with a splitter between; Horizontal puts them side by side.</summary>
    Public Class SplitContainerControl
        Inherits SplitContainer
        Implements System.ComponentModel.ISupportInitialize
        Private Sub ISupportInitialize_BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Private Sub ISupportInitialize_EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Private ReadOnly _p1 As New SplitGroupPanel()
        Private ReadOnly _p2 As New SplitGroupPanel()
        Private _pos As Integer = -1

        Public Sub New()
            MyBase.Panel1.Controls.Add(_p1)
            MyBase.Panel2.Controls.Add(_p2)
            Orientation = Orientation.Vertical
        End Sub

        Public Shadows ReadOnly Property Panel1 As SplitGroupPanel
            Get
                Return _p1
            End Get
        End Property
        Public Shadows ReadOnly Property Panel2 As SplitGroupPanel
            Get
                Return _p2
            End Get
        End Property
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public Property ToolTipController As ToolTipController
        Public Property ShowCaption As Boolean

        Public Property Horizontal As Boolean
            Get
                Return Orientation = Orientation.Vertical
            End Get
            Set(value As Boolean)
                Orientation = If(value, Orientation.Vertical, Orientation.Horizontal)
                ApplyPosition()
            End Set
        End Property

        Private _fixed As SplitFixedPanel = SplitFixedPanel.Panel1
        Public Shadows Property FixedPanel As SplitFixedPanel
            Get
                Return _fixed
            End Get
            Set(value As SplitFixedPanel)
                _fixed = value
                MyBase.FixedPanel = CType(CInt(value), System.Windows.Forms.FixedPanel)
            End Set
        End Property

        Private _visibility As SplitPanelVisibility


        Public Property SplitterPosition As Integer
            Get
                Return SplitterDistance
            End Get
            Set(value As Integer)
                _pos = value
                ApplyPosition()
            End Set
        End Property

        Private Sub ApplyPosition()
            If _pos < 0 Then Return
            Dim total = If(Orientation = Orientation.Vertical, Width, Height)
            If total <= 0 Then Return
            Dim v = Math.Max(Panel1MinSize, Math.Min(_pos, total - Panel2MinSize - SplitterWidth))
            If v >= 0 Then
                Try
                    SplitterDistance = v
                Catch ex As InvalidOperationException
                Catch ex As ArgumentOutOfRangeException
                End Try
            End If
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            If _pos >= 0 AndAlso SplitterDistance <> _pos Then ApplyPosition()
        End Sub

        Private Sub Moved(sender As Object, e As SplitterEventArgs) Handles Me.SplitterMoved
            If Created Then _pos = SplitterDistance
        End Sub
    End Class

    ''' <summary>Message boxes, shown as Windows Forms message boxes.</summary>
    Public NotInheritable Class XtraMessageBox
        ''' <summary>
        ''' This is only stored and no overload reads it, so tags in the text show as typed, whereas
        ''' DevExpress renders them when this is True.
        ''' </summary>
        Public Shared Property AllowHtmlText As Boolean

        Public Shared Function Show(text As String) As DialogResult
            Return MessageBox.Show(text)
        End Function
        Public Shared Function Show(text As String, caption As String) As DialogResult
            Return MessageBox.Show(text, caption)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(text, caption, buttons)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon, defaultButton As MessageBoxDefaultButton) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon, defaultButton)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String) As DialogResult
            Return MessageBox.Show(owner, text)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String) As DialogResult
            Return MessageBox.Show(owner, text, caption)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons, icon)
        End Function
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon, defaultButton As MessageBoxDefaultButton) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons, icon, defaultButton)
        End Function
        ''' <summary>
        ''' The lookAndFeel argument is ignored and a plain Windows Forms box is shown, whereas
        ''' DevExpress paints the box with that skin.
        ''' </summary>
        Public Shared Function Show(lookAndFeel As UserLookAndFeel, text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
        ''' <summary>
        ''' Only Yes and Cancel in args.Buttons choose the button set: {Yes, No} gives YesNo,
        ''' {Retry, Cancel} gives OKCancel, and {No} or {Abort} gives OK. args.AllowHtmlText is
        ''' ignored. DevExpress shows one button for each listed result.
        ''' </summary>
        Public Shared Function Show(args As XtraMessageBoxArgs) As DialogResult
            Dim buttons = MessageBoxButtons.OK
            If args.Buttons IsNot Nothing Then
                If args.Buttons.Contains(DialogResult.Yes) AndAlso args.Buttons.Contains(DialogResult.Cancel) Then
                    buttons = MessageBoxButtons.YesNoCancel
                ElseIf args.Buttons.Contains(DialogResult.Yes) Then
                    buttons = MessageBoxButtons.YesNo
                ElseIf args.Buttons.Contains(DialogResult.Cancel) Then
                    buttons = MessageBoxButtons.OKCancel
                End If
            End If
            Return MessageBox.Show(args.Owner, args.Text, args.Caption, buttons)
        End Function
    End Class

    Public Class XtraMessageBoxArgs
        Public Sub New()
        End Sub
        Public Sub New(owner As IWin32Window, text As String, caption As String, buttons As DialogResult())
            Me.Owner = owner : Me.Text = text : Me.Caption = caption : Me.Buttons = buttons
        End Sub
        Public Property Owner As IWin32Window
        Public Property Text As String
        Public Property Caption As String
        Public Property Buttons As DialogResult()
        Public Property AllowHtmlText As DefaultBoolean
    End Class

End Namespace
