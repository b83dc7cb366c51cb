' Plain stand-in for DevExpress (DevExpress.XtraBars.Navigation): accordion menu as a list of buttons, not the vendor's product.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils

Namespace DevExpress.XtraBars.Navigation

    Public Enum ElementStyle
        Group = 0
        Item = 1
    End Enum

    Public Enum HeaderElementType
        Text = 0
        Image = 1
        HeaderControl = 2
        ContextButtons = 3
    End Enum

    Public Enum HeaderElementAlignment
        [Default] = 0
        Left = 1
        Right = 2
    End Enum

    Public Enum ScrollBarMode
        [Default] = 0
        Auto = 1
        Touch = 2
        Hidden = 3
    End Enum

    Public Enum AccordionControlViewType
        Standard = 0
        HamburgerMenu = 1
    End Enum

    Public Enum AccordionControlRootDisplayMode
        [Default] = 0
        Footer = 1
    End Enum

    Public Class HeaderElementInfo
        Public Sub New()
        End Sub
        Public Sub New(type As HeaderElementType)
            Me.Type = type
        End Sub
        Public Sub New(type As HeaderElementType, alignment As HeaderElementAlignment)
            Me.Type = type : Me.Alignment = alignment
        End Sub
        Public Property Type As HeaderElementType
        Public Property Alignment As HeaderElementAlignment
    End Class

    Public Class HeaderElementInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of HeaderElementInfo)
        Public Sub AddRange(items As HeaderElementInfo())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class AccordionElementAppearances
        Public ReadOnly Property Normal As New AppearanceObject()
        Public ReadOnly Property Hovered As New AppearanceObject()
        Public ReadOnly Property Pressed As New AppearanceObject()
        Public ReadOnly Property Disabled As New AppearanceObject()
        Public ReadOnly Property [Default] As New AppearanceObject()
    End Class

    Public Class AccordionControlElementBase
        Inherits Component
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Tag As Object
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property Height As Integer
        Public Property Hint As String
        Public Property SuperTip As SuperToolTip
        Public ReadOnly Property ImageOptions As New ImageOptionsBase()
        Public ReadOnly Property Appearance As New AccordionElementAppearances()
    End Class

    Public Class AccordionControlElementCollection
        Inherits DevExpress.Data.ItemCollection(Of AccordionControlElement)
    End Class

    ''' <summary>An entry of the accordion: a group of entries or an item whose Click runs a command.</summary>
    Public Class AccordionControlElement
        Inherits AccordionControlElementBase
        Public Sub New()
        End Sub
        Public Sub New(style As ElementStyle)
            Me.Style = style
        End Sub
        Public Property Style As ElementStyle = ElementStyle.Group
        ''' <summary>
        ''' Expanded is never read, so a group here always shows its entries, while DevExpress hides
        ''' the entries of a collapsed group.
        ''' </summary>
        Public Property Expanded As Boolean
        Public Property HeaderVisible As Boolean = True
        Public Property VisibleInFooter As Boolean = True
        Public Property HeaderControl As Control
        Public ReadOnly Property HeaderTemplate As New HeaderElementInfoCollection()
        Public ReadOnly Property Elements As New AccordionControlElementCollection()
        Public Event Click As EventHandler

        Public Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class AccordionControlSeparator
        Inherits AccordionControlElement
        Public Sub New()
            Style = ElementStyle.Item
        End Sub
    End Class

    ''' <summary>Shows its elements top-down: a group as a caption with its entries, an item as a button.</summary>
    Public Class AccordionControl
        Inherits FlowLayoutPanel
        Implements ISupportInitialize

        Public Sub New()
            FlowDirection = FlowDirection.TopDown
            WrapContents = False
            AutoScroll = True
        End Sub

        Public ReadOnly Property Elements As New AccordionControlElementCollection()
        Public ReadOnly Property Appearance As New AccordionElementAppearances()
        ''' <summary>
        ''' ViewType, ScrollBarMode and RootDisplayMode are only kept, so a hamburger menu or footer
        ''' mode changes nothing in this stub.
        ''' </summary>
        Public Property ViewType As AccordionControlViewType
        Public Property ScrollBarMode As ScrollBarMode
        Public Property RootDisplayMode As AccordionControlRootDisplayMode
        Public Event ElementClick As EventHandler

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Rebuild()
        End Sub

        ''' <summary>Shows the elements; again whenever elements are added to or removed from it or one of its groups.</summary>
        Public Sub Rebuild()
            ' Only collection changes trigger a rebuild; a later change to an element's Text,
            ' Visible or Enabled leaves the shown controls as they were until Rebuild runs again.
            Watch(Elements)
            SuspendLayout()
            For Each c In Controls.Cast(Of Control)().ToList()
                If TypeOf c.Tag Is AccordionControlElement Then Controls.Remove(c)
            Next
            For Each e In Elements
                AddElement(e, 0)
            Next
            ResumeLayout()
        End Sub

        Private Sub Watch(c As AccordionControlElementCollection)
            RemoveHandler c.Changed, AddressOf Elements_Changed
            AddHandler c.Changed, AddressOf Elements_Changed
            For Each e In c
                Watch(e.Elements)
            Next
        End Sub

        Private Sub Elements_Changed(sender As Object, e As EventArgs)
            Rebuild()
        End Sub

        Private Sub AddElement(e As AccordionControlElement, level As Integer)
            If Not e.Visible Then Return
            ' Widths come from ClientSize at build time, so resizing the panel doesn't stretch the
            ' entries again until the next Rebuild.
            Dim w = Math.Max(60, ClientSize.Width - 8 - level * 12)
            If TypeOf e Is AccordionControlSeparator Then
                Controls.Add(New Label With {.Tag = e, .Height = 2, .Width = w, .BorderStyle = BorderStyle.Fixed3D})
                Return
            End If
            If e.HeaderControl IsNot Nothing Then
                e.HeaderControl.Margin = New Padding(3 + level * 12, 3, 3, 3)
                Controls.Add(e.HeaderControl)
            ElseIf e.Style = ElementStyle.Item Then
                Dim b As New Button With {.Tag = e, .Text = e.Text, .Image = e.ImageOptions.Image, .Width = w, .Height = Math.Max(26, e.Height),
                    .TextAlign = ContentAlignment.MiddleLeft, .ImageAlign = ContentAlignment.MiddleLeft, .TextImageRelation = TextImageRelation.ImageBeforeText,
                    .FlatStyle = FlatStyle.Flat, .Enabled = e.Enabled, .Margin = New Padding(3 + level * 12, 1, 3, 1)}
                b.FlatAppearance.BorderSize = 0
                AddHandler b.Click, Sub(s, a)
                                        e.PerformClick()
                                        ' ElementClick passes the element as sender with empty
                                        ' arguments, whereas DevExpress hands it over in the event
                                        ' arguments' Element.
                                        RaiseEvent ElementClick(e, EventArgs.Empty)
                                    End Sub
                Controls.Add(b)
            ElseIf e.HeaderVisible Then
                Dim l As New Label With {.Tag = e, .Text = e.Text, .Width = w, .Height = 24, .Font = New Font(Font, FontStyle.Bold),
                    .TextAlign = ContentAlignment.MiddleLeft, .Margin = New Padding(3 + level * 12, 4, 3, 1)}
                Controls.Add(l)
            End If
            For Each c In e.Elements
                AddElement(c, level + 1)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
