' Plain stand-in for DevExpress (DevExpress.XtraTab): tab control and pages on Windows Forms tabs, not the vendor's product.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils

Namespace DevExpress.XtraTab

    <Flags>
    Public Enum TabButtons
        None = 0
        Prev = 1
        [Next] = 2
        Close = 4
        DropDown = 8
        [Default] = 16
        Scroll = 32
        OK = 64
        Cancel = 128
    End Enum

    Public Enum TabHeaderLocation
        Top = 0
        Bottom = 1
        Left = 2
        Right = 3
    End Enum

    Public Enum TabOrientation
        [Default] = 0
        Horizontal = 1
        Vertical = 2
    End Enum

    Public Class TabPageChangedEventArgs
        Inherits EventArgs
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage : Me.Page = page
        End Sub
        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
    End Class

    Public Delegate Sub TabPageChangedEventHandler(sender As Object, e As TabPageChangedEventArgs)

    Public Class TabPageChangingEventArgs
        Inherits TabPageChangedEventArgs
        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            MyBase.New(prevPage, page)
        End Sub
        Public Property Cancel As Boolean
    End Class

    Public Delegate Sub TabPageChangingEventHandler(sender As Object, e As TabPageChangingEventArgs)

    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject()
        Public ReadOnly Property HeaderActive As New AppearanceObject()
    End Class

    Public Class TransitionOptions
        Public Property AllowTransition As DefaultBoolean
    End Class

    ''' <summary>A tab page; PageVisible hides or shows it, PageEnabled enables it.</summary>
    Public Class XtraTabPage
        Inherits TabPage

        Private _visible As Boolean = True
        Friend Owner As XtraTabControl

        Public Sub New()
            UseVisualStyleBackColor = True
        End Sub

        ''' <summary>
        ''' Appearance, ImageOptions, SuperTip, ShowCloseButton and TabPageWidth are only stored
        ''' here, while the library uses them to draw the header, show a tooltip and add a close
        ''' button.
        ''' </summary>
        Public ReadOnly Property Appearance As New PageAppearance()
        Public ReadOnly Property ImageOptions As New ImageOptionsBase()
        Public Property SuperTip As SuperToolTip
        Public Property ShowCloseButton As DefaultBoolean
        Public Property TabPageWidth As Integer

        Public Property PageEnabled As Boolean
            Get
                Return Enabled
            End Get
            Set(value As Boolean)
                ' This maps to the Windows Forms TabPage.Enabled, which disables the page's child
                ' controls but still lets the user select its tab, unlike the library, where a
                ' disabled page cannot be selected.
                Enabled = value
            End Set
        End Property

        Public Property PageVisible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If _visible = value Then Return
                _visible = value
                If Owner IsNot Nothing Then Owner.ShowPages()
            End Set
        End Property
    End Class

    ''' <summary>A tab control of XtraTabPages; SelectedPageChanged is raised when the user picks a tab.</summary>
    Public Class XtraTabControl
        Inherits TabControl
        Implements System.ComponentModel.ISupportInitialize
        Private Sub ISupportInitialize_BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Private Sub ISupportInitialize_EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Private ReadOnly _all As New List(Of XtraTabPage)
        Private _rebuilding As Boolean
        Private _prev As XtraTabPage

        ''' <summary>
        ''' These appearance, look-and-feel, transition, border and header-button settings, along
        ''' with HeaderOrientation, are only stored; nothing in this stub applies them to the
        ''' drawing, as the library does.
        ''' </summary>
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearancePage As New PageAppearance()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public ReadOnly Property Transition As New TransitionOptions()
        Public ReadOnly Property CustomHeaderButtons As New List(Of Object)
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property BorderStylePage As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property HeaderButtons As TabButtons
        Public Property ShowHeaderFocus As DefaultBoolean
        Public Property MultiLine As DefaultBoolean
        Public Property Images As Object
        Public Property TabPageWidth As Integer

        Private _headerLocation As TabHeaderLocation
        Public Property HeaderLocation As TabHeaderLocation
            Get
                Return _headerLocation
            End Get
            Set(value As TabHeaderLocation)
                _headerLocation = value
                Alignment = CType(CInt(value), TabAlignment)
            End Set
        End Property

        Public Property HeaderOrientation As TabOrientation

        Private _showHeader As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowTabHeader As DefaultBoolean
            Get
                Return _showHeader
            End Get
            Set(value As DefaultBoolean)
                _showHeader = value
                ' Headers are hidden by shrinking the items to flat one-pixel buttons, and setting
                ' True or Default later does not restore them, unlike the library, which shows the
                ' headers again.
                If value = DefaultBoolean.False Then
                    Appearance1 = TabAppearance.FlatButtons
                    ItemSize = New Size(0, 1)
                    SizeMode = TabSizeMode.Fixed
                End If
            End Set
        End Property

        Private Property Appearance1 As TabAppearance
            Get
                Return MyBase.Appearance
            End Get
            Set(value As TabAppearance)
                MyBase.Appearance = value
            End Set
        End Property

        Public Shadows ReadOnly Property TabPages As XtraTabPageCollection
            Get
                Return New XtraTabPageCollection(Me)
            End Get
        End Property

        Friend ReadOnly Property AllPages As List(Of XtraTabPage)
            Get
                Return _all
            End Get
        End Property

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                If value IsNot Nothing AndAlso MyBase.TabPages.Contains(value) Then SelectedTab = value
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(value As Integer)
                SelectedIndex = value
            End Set
        End Property

        Public Event SelectedPageChanged As TabPageChangedEventHandler
        Public Event SelectedPageChanging As TabPageChangingEventHandler

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim p = TryCast(e.Control, XtraTabPage)
            If p IsNot Nothing AndAlso Not _rebuilding AndAlso Not _all.Contains(p) Then
                _all.Add(p)
                p.Owner = Me
                If Not p.PageVisible Then BeginInvokeShow()
            End If
        End Sub

        Protected Overrides Sub OnControlRemoved(e As ControlEventArgs)
            MyBase.OnControlRemoved(e)
            Dim p = TryCast(e.Control, XtraTabPage)
            If p IsNot Nothing AndAlso Not _rebuilding Then _all.Remove(p)
        End Sub

        Private Sub BeginInvokeShow()
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf ShowPages))
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ShowPages()
        End Sub

        ''' <summary>Puts the visible pages on the control, in their order.</summary>
        Friend Sub ShowPages()
            Dim sel = SelectedTabPage
            Dim want = _all.Where(Function(p) p.PageVisible).ToList()
            Dim have = MyBase.TabPages.Cast(Of TabPage)().ToList()
            If want.SequenceEqual(have.OfType(Of XtraTabPage)()) AndAlso have.Count = want.Count Then Return
            _rebuilding = True
            Try
                SuspendLayout()
                For Each p In have.OfType(Of XtraTabPage)()
                    If Not p.PageVisible Then MyBase.TabPages.Remove(p)
                Next
                For i = 0 To want.Count - 1
                    If i >= MyBase.TabPages.Count OrElse MyBase.TabPages(i) IsNot want(i) Then
                        If MyBase.TabPages.Contains(want(i)) Then MyBase.TabPages.Remove(want(i))
                        MyBase.TabPages.Insert(i, want(i))
                    End If
                Next
                ResumeLayout()
            Finally
                _rebuilding = False
            End Try
            If sel IsNot Nothing AndAlso MyBase.TabPages.Contains(sel) Then SelectedTab = sel
        End Sub

        Protected Overrides Sub OnSelecting(e As TabControlCancelEventArgs)
            MyBase.OnSelecting(e)
            If _rebuilding Then Return
            Dim a As New TabPageChangingEventArgs(SelectedTabPage, TryCast(e.TabPage, XtraTabPage))
            RaiseEvent SelectedPageChanging(Me, a)
            If a.Cancel Then e.Cancel = True
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If _rebuilding Then Return
            Dim cur = SelectedTabPage
            If cur Is _prev Then Return
            Dim a As New TabPageChangedEventArgs(_prev, cur)
            _prev = cur
            RaiseEvent SelectedPageChanged(Me, a)
        End Sub
    End Class

    ''' <summary>The pages of a tab control, hidden ones included.</summary>
    Public Class XtraTabPageCollection
        Implements IEnumerable(Of XtraTabPage)
        Private ReadOnly _owner As XtraTabControl
        Friend Sub New(owner As XtraTabControl)
            _owner = owner
        End Sub
        Public Sub Add(page As XtraTabPage)
            DirectCast(_owner, TabControl).TabPages.Add(page)
        End Sub
        Public Function Add(text As String) As XtraTabPage
            Dim p As New XtraTabPage With {.Text = text}
            Add(p)
            Return p
        End Function
        Public Sub AddRange(pages As XtraTabPage())
            For Each p In pages
                Add(p)
            Next
        End Sub
        Public Sub Remove(page As XtraTabPage)
            DirectCast(_owner, TabControl).TabPages.Remove(page)
            _owner.AllPages.Remove(page)
        End Sub
        Public Sub Insert(index As Integer, page As XtraTabPage)
            Add(page)
            _owner.AllPages.Remove(page)
            _owner.AllPages.Insert(Math.Min(index, _owner.AllPages.Count), page)
            _owner.ShowPages()
        End Sub
        Public Sub Clear()
            DirectCast(_owner, TabControl).TabPages.Clear()
            _owner.AllPages.Clear()
        End Sub
        Public Function Contains(page As XtraTabPage) As Boolean
            Return _owner.AllPages.Contains(page)
        End Function
        Public Function IndexOf(page As XtraTabPage) As Integer
            Return _owner.AllPages.IndexOf(page)
        End Function
        Public ReadOnly Property Count As Integer
            Get
                Return _owner.AllPages.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(index As Integer) As XtraTabPage
            Get
                Return _owner.AllPages(index)
            End Get
        End Property
        Public Function GetEnumerator() As IEnumerator(Of XtraTabPage) Implements IEnumerable(Of XtraTabPage).GetEnumerator
            Return _owner.AllPages.ToList().GetEnumerator()
        End Function
        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

End Namespace
