' Plain stand-in for DevExpress (DevExpress.XtraWizard): a wizard of pages with Back / Next / Finish / Cancel buttons, not the vendor's product.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils

Namespace DevExpress.XtraWizard

    Public Class WizardCommandButtonClickEventArgs
        Inherits CancelEventArgs
        Public Sub New(page As BaseWizardPage)
            Me.Page = page
        End Sub
        Public ReadOnly Property Page As BaseWizardPage
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub WizardCommandButtonClickEventHandler(sender As Object, e As WizardCommandButtonClickEventArgs)

    Public Class WizardPageChangedEventArgs
        Inherits EventArgs
        Public Sub New(prevPage As BaseWizardPage, page As BaseWizardPage, direction As Direction)
            Me.PrevPage = prevPage : Me.Page = page : Me.Direction = direction
        End Sub
        Public ReadOnly Property PrevPage As BaseWizardPage
        Public ReadOnly Property Page As BaseWizardPage
        Public ReadOnly Property Direction As Direction
    End Class

    Public Delegate Sub WizardPageChangedEventHandler(sender As Object, e As WizardPageChangedEventArgs)

    Public Class WizardPageChangingEventArgs
        Inherits WizardPageChangedEventArgs
        Public Sub New(prevPage As BaseWizardPage, page As BaseWizardPage, direction As Direction)
            MyBase.New(prevPage, page, direction)
        End Sub
        Public Property Cancel As Boolean
    End Class

    Public Delegate Sub WizardPageChangingEventHandler(sender As Object, e As WizardPageChangingEventArgs)

    Public Class WizardPageValidatingEventArgs
        Inherits EventArgs
        Public Sub New(direction As Direction)
            Me.Direction = direction
        End Sub
        Public ReadOnly Property Direction As Direction
        Public Property Valid As Boolean = True
        Public Property ErrorText As String
    End Class

    Public Delegate Sub WizardPageValidatingEventHandler(sender As Object, e As WizardPageValidatingEventArgs)

    Public Enum Direction
        Forward = 0
        Backward = 1
    End Enum

    ''' <summary>A page of a wizard; PageInit is raised when it is shown.</summary>
    Public Class BaseWizardPage
        Inherits Panel
        Public Property AllowNext As Boolean = True
        Public Property AllowBack As Boolean = True
        Public Property AllowCancel As Boolean = True
        Public Property DescriptionText As String
        Public Event PageInit As EventHandler
        Public Event PageCommit As EventHandler
        Public Event PageRollback As EventHandler
        Public Event PageValidating As WizardPageValidatingEventHandler

        Friend Sub RaisePageInit()
            RaiseEvent PageInit(Me, EventArgs.Empty)
        End Sub
        Friend Function Validate(direction As Direction) As Boolean
            Dim e As New WizardPageValidatingEventArgs(direction)
            RaiseEvent PageValidating(Me, e)
            If Not e.Valid AndAlso Not String.IsNullOrEmpty(e.ErrorText) Then MessageBox.Show(e.ErrorText)
            Return e.Valid
        End Function
        Friend Sub RaiseCommit(direction As Direction)
            If direction = Direction.Forward Then RaiseEvent PageCommit(Me, EventArgs.Empty) Else RaiseEvent PageRollback(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class WizardPage
        Inherits BaseWizardPage
    End Class

    Public Class WelcomeWizardPage
        Inherits BaseWizardPage
        Public Property ProceedText As String
    End Class

    Public Class CompletionWizardPage
        Inherits BaseWizardPage
        Public Property FinishText As String
        Public Property ProceedText As String
    End Class

    Public Class WizardPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseWizardPage)
        Public Event Changed As EventHandler
        Public Sub AddRange(pages As BaseWizardPage())
            For Each p In pages
                Add(p)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BaseWizardPage)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class WizardAppearanceCollection
        Public ReadOnly Property AeroWizardTitle As New AppearanceObject()
        Public ReadOnly Property Page As New AppearanceObject()
    End Class

    Public Class WizardImageOptions
        Inherits ImageOptionsBase
        Public Property ImageWidth As Integer
    End Class

    ''' <summary>Shows one page at a time under a title, with Back / Next / Finish / Cancel buttons below.</summary>
    Public Class WizardControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly _title As New Label With {.Dock = DockStyle.Top, .Height = 48, .Padding = New Padding(8, 4, 8, 4), .Font = New Font(SystemFonts.DefaultFont.FontFamily, 11)}
        Private ReadOnly _buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36, .FlowDirection = FlowDirection.RightToLeft}
        Private ReadOnly _cancel As New Button With {.Text = "Cancel"}
        Private ReadOnly _finish As New Button With {.Text = "Finish"}
        Private ReadOnly _next As New Button With {.Text = "Next >"}
        Private ReadOnly _back As New Button With {.Text = "< Back"}
        Private _selected As BaseWizardPage

        Public Sub New()
            _buttons.Controls.AddRange(New Control() {_cancel, _finish, _next, _back})
            Controls.Add(_buttons)
            Controls.Add(_title)
            AddHandler _next.Click, Sub(s, e) StepPage(+1)
            AddHandler _back.Click, Sub(s, e) StepPage(-1)
            AddHandler _finish.Click, Sub(s, e)
                                          Dim a As New CancelEventArgs()
                                          If _selected IsNot Nothing AndAlso Not _selected.Validate(Direction.Forward) Then Return
                                          RaiseEvent FinishClick(Me, a)
                                      End Sub
            AddHandler _cancel.Click, Sub(s, e) RaiseEvent CancelClick(Me, New CancelEventArgs())
            AddHandler Pages.Changed, Sub(s, e) ShowButtons()
        End Sub

        Public ReadOnly Property Pages As New WizardPageCollection()
        ''' <summary>
        ''' The appearance and image settings are only held here and are never applied or drawn,
        ''' whereas DevExpress paints the wizard with them.
        ''' </summary>
        Public ReadOnly Property Appearance As New WizardAppearanceCollection()
        Public ReadOnly Property ImageOptions As New WizardImageOptions()
        Public ReadOnly Property HeaderImageOptions As New ImageOptionsBase()
        Public ReadOnly Property TitleImageOptions As New ImageOptionsBase()
        ''' <summary>
        ''' FinishText is only stored here, and the Finish button keeps its fixed caption; in
        ''' DevExpress this text is shown on the Finish button.
        ''' </summary>
        Public Property FinishText As String
        Public Event NextClick As WizardCommandButtonClickEventHandler
        Public Event PrevClick As WizardCommandButtonClickEventHandler
        Public Event FinishClick As CancelEventHandler
        Public Event CancelClick As CancelEventHandler
        Public Event SelectedPageChanged As WizardPageChangedEventHandler
        Public Event SelectedPageChanging As WizardPageChangingEventHandler

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                ShowTitle()
            End Set
        End Property

        Public Property SelectedPage As BaseWizardPage
            Get
                Return _selected
            End Get
            Set(value As BaseWizardPage)
                Dim prev = _selected
                If prev Is value Then Return
                Dim dir = If(prev IsNot Nothing AndAlso Pages.IndexOf(value) < Pages.IndexOf(prev), Direction.Backward, Direction.Forward)
                Dim ch As New WizardPageChangingEventArgs(prev, value, dir)
                RaiseEvent SelectedPageChanging(Me, ch)
                If ch.Cancel Then Return
                _selected = value
                For Each p In Pages
                    p.Visible = (p Is value)
                    If p Is value Then
                        p.Dock = DockStyle.Fill
                        If p.Parent IsNot Me Then Controls.Add(p)
                        p.BringToFront()
                    End If
                Next
                ShowTitle()
                ShowButtons()
                If value IsNot Nothing Then value.RaisePageInit()
                RaiseEvent SelectedPageChanged(Me, New WizardPageChangedEventArgs(prev, value, dir))
            End Set
        End Property


        Private Sub ShowTitle()
            Dim t = If(_selected IsNot Nothing AndAlso Not String.IsNullOrEmpty(_selected.Text), _selected.Text, MyBase.Text)
            Dim d = If(_selected Is Nothing, "", If(_selected.DescriptionText, ""))
            Dim c = TryCast(_selected, CompletionWizardPage)
            If c IsNot Nothing Then d = c.FinishText & Environment.NewLine & c.ProceedText
            _title.Text = t & If(d = "", "", Environment.NewLine & d)
        End Sub

        Private Sub ShowButtons()
            Dim i = Pages.IndexOf(_selected)
            _back.Enabled = i > 0 AndAlso (_selected Is Nothing OrElse _selected.AllowBack)
            _next.Enabled = i < Pages.Count - 1 AndAlso (_selected Is Nothing OrElse _selected.AllowNext)
            _finish.Visible = TypeOf _selected Is CompletionWizardPage OrElse i = Pages.Count - 1
            _next.Visible = Not _finish.Visible
            _cancel.Enabled = _selected Is Nothing OrElse _selected.AllowCancel
        End Sub

        Private Sub StepPage(delta As Integer)
            If _selected Is Nothing Then Return
            Dim dir = If(delta > 0, Direction.Forward, Direction.Backward)
            Dim a As New WizardCommandButtonClickEventArgs(_selected)
            If delta > 0 Then RaiseEvent NextClick(Me, a) Else RaiseEvent PrevClick(Me, a)
            If a.Cancel OrElse a.Handled Then Return
            If Not _selected.Validate(dir) Then Return
            _selected.RaiseCommit(dir)
            Dim i = Pages.IndexOf(_selected) + delta
            Do While i >= 0 AndAlso i < Pages.Count AndAlso Not Pages(i).Enabled
                i += delta
            Loop
            If i >= 0 AndAlso i < Pages.Count Then SelectedPage = Pages(i)
        End Sub


        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            For Each p In Pages
                If p.Parent IsNot Me Then Controls.Add(p)
                p.Dock = DockStyle.Fill
                p.Visible = (p Is _selected)
            Next
            If _selected Is Nothing AndAlso Pages.Count > 0 Then SelectedPage = Pages(0) Else ShowTitle() : ShowButtons()
            If _selected IsNot Nothing Then _selected.BringToFront()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
