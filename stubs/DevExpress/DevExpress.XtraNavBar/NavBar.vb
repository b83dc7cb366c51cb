' Plain stand-in for DevExpress (DevExpress.XtraNavBar): navigation bar of groups and link items, not the vendor's product.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils

Namespace DevExpress.XtraNavBar

    Public Enum NavBarGroupStyle
        [Default] = 0
        SmallIconsText = 1
        SmallIconsList = 2
        LargeIconsText = 3
        LargeIconsList = 4
        ControlContainer = 5
    End Enum

    Public Class NavBarImageOptions
        Inherits ImageOptionsBase
        Public Property SmallImage As Image
        Public Property LargeImage As Image
        Public Property SmallImageSize As Size
        Public Property LargeImageSize As Size
        Public Property LargeImageIndex As Integer = -1
    End Class

    Public Class NavBarLinkEventArgs
        Inherits EventArgs
        Public Sub New(link As NavBarItemLink)
            Me.Link = link
        End Sub
        Public ReadOnly Property Link As NavBarItemLink
    End Class

    Public Delegate Sub NavBarLinkEventHandler(sender As Object, e As NavBarLinkEventArgs)

    Public Class NavElement
        Inherits Component
        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property Hint As String
        Private _visible As Boolean = True
        Friend Event VisibleChanged As EventHandler
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If value = _visible Then Return
                _visible = value
                RaiseEvent VisibleChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property Tag As Object
        Public Property SuperTip As SuperToolTip
        Public ReadOnly Property ImageOptions As New NavBarImageOptions()
        Public ReadOnly Property Appearance As New AppearanceObject()
    End Class

    ''' <summary>A command of the navigation bar; LinkClicked is raised when one of its links is clicked.</summary>
    Public Class NavBarItem
        Inherits NavElement
        Public Sub New()
        End Sub
        Public Sub New(caption As String)
            Me.Caption = caption
        End Sub
        Public Property Enabled As Boolean = True
        Public Event LinkClicked As NavBarLinkEventHandler
        Public Event LinkPressed As NavBarLinkEventHandler

        Friend Sub RaiseLinkClicked(link As NavBarItemLink)
            Dim e As New NavBarLinkEventArgs(link)
            ' Both events are raised together on the click, LinkPressed first; in DevExpress
            ' LinkPressed comes when the mouse button is pressed on the link.
            RaiseEvent LinkPressed(Me, e)
            RaiseEvent LinkClicked(Me, e)
        End Sub
    End Class

    Public Class NavBarItemLink
        Public Sub New(item As NavBarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As NavBarItem
        Public Property Group As NavBarGroup
        Public ReadOnly Property Caption As String
            Get
                Return Item.Caption
            End Get
        End Property
        Public Property Visible As Boolean = True
        Public Sub PerformClick()
            Item.RaiseLinkClicked(Me)
        End Sub
    End Class

    Public Class NavLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavBarItemLink)
        Public Overloads Function Add(item As NavBarItem) As NavBarItemLink
            Dim l As New NavBarItemLink(item)
            MyBase.Add(l)
            Return l
        End Function
        Public Sub AddRange(links As NavBarItemLink())
            For Each l In links
                Add(l)
            Next
        End Sub
    End Class

    Public Class NavBarGroup
        Inherits NavElement
        Public Sub New()
        End Sub
        Public Sub New(caption As String)
            Me.Caption = caption
        End Sub
        Public Property Expanded As Boolean = True
        Public Property GroupStyle As NavBarGroupStyle
        Public Property TopVisibleLinkIndex As Integer
        Public Property ControlContainer As Control
        Public ReadOnly Property ItemLinks As New NavLinkCollection()
    End Class

    Public Class NavGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavBarGroup)
        Public Sub AddRange(groups As NavBarGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
    End Class

    Public Class NavItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavBarItem)
        Public Sub AddRange(items As NavBarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class OptionsNavPane
        Public Property ExpandedWidth As Integer
    End Class

    ''' <summary>Shows its groups top-down, each caption followed by link labels of its items.</summary>
    Public Class NavBarControl
        Inherits FlowLayoutPanel
        Implements ISupportInitialize

        Public Sub New()
            FlowDirection = FlowDirection.TopDown
            WrapContents = False
            AutoScroll = True
        End Sub

        Public ReadOnly Property Groups As New NavGroupCollection()
        Public ReadOnly Property Items As New NavItemCollection()
        Public ReadOnly Property OptionsNavPane As New OptionsNavPane()
        Public ReadOnly Property Appearance As New NavBarAppearances()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Property ActiveGroup As NavBarGroup
        Public Property StoreDefaultPaintStyleName As Boolean
        Public Property View As Object
        Public Property SmallImages As Object
        Public Property LargeImages As Object
        Public Property ToolTipController As ToolTipController
        Public Event LinkClicked As NavBarLinkEventHandler

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Rebuild()
        End Sub

        ''' <summary>Shows the groups and links; again whenever one of them is shown or hidden.</summary>
        Public Sub Rebuild()
            ' Only a change of Visible triggers a rebuild; groups or links added after the control
            ' is created do not appear until Rebuild is called, whereas DevExpress refreshes the
            ' bar by itself.
            For Each el In Groups.Cast(Of NavElement)().Concat(Items)
                RemoveHandler el.VisibleChanged, AddressOf Element_VisibleChanged
                AddHandler el.VisibleChanged, AddressOf Element_VisibleChanged
            Next
            SuspendLayout()
            Controls.Clear()
            Dim w = Math.Max(80, ClientSize.Width - 8)
            ' Every visible group is listed with all its visible links, because Expanded,
            ' ActiveGroup and GroupStyle are not read, so groups cannot be collapsed as they can
            ' in DevExpress.
            For Each g In Groups
                If Not g.Visible Then Continue For
                Controls.Add(New Label With {.Text = g.Caption, .Width = w, .Height = 24, .Font = New Font(Font, FontStyle.Bold), .TextAlign = ContentAlignment.MiddleLeft, .Image = g.ImageOptions.SmallImage, .ImageAlign = ContentAlignment.MiddleLeft})
                For Each l In g.ItemLinks
                    If Not l.Visible OrElse Not l.Item.Visible Then Continue For
                    l.Group = g
                    Dim link = l
                    Dim ll As New LinkLabel With {.Text = l.Item.Caption, .Width = w - 12, .Height = 22, .Enabled = l.Item.Enabled, .Margin = New Padding(15, 1, 3, 1), .Tag = l}
                    AddHandler ll.LinkClicked, Sub(s, e)
                                                   link.PerformClick()
                                                   RaiseEvent LinkClicked(Me, New NavBarLinkEventArgs(link))
                                               End Sub
                    Controls.Add(ll)
                Next
            Next
            ResumeLayout()
        End Sub

        Private Sub Element_VisibleChanged(sender As Object, e As EventArgs)
            Rebuild()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class NavBarAppearances
        Public ReadOnly Property GroupHeader As New AppearanceObject()
        Public ReadOnly Property Item As New AppearanceObject()
    End Class

End Namespace
