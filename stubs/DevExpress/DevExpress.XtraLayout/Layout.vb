' Plain stand-in for DevExpress (DevExpress.XtraLayout): layout items and groups that place their controls by location and size, not the vendor's product.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraLayout.Utils

Namespace DevExpress.XtraLayout

    Public Enum TextAlignModeItem
        UseParentOptions = 0
        AutoSize = 1
        CustomSize = 2
        AutoSizeInGroups = 3
    End Enum

    Public Enum TextAlignModeGroup
        UseParentOptions = 0
        AlignLocal = 1
        AlignWithChildren = 2
        AutoSize = 3
        CustomSize = 4
    End Enum

    Public Enum SizeConstraintsType
        [Default] = 0
        SupportHorzAlignment = 1
        Custom = 2
    End Enum

    Public Class BaseLayoutItemOptionsToolTip
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
    End Class

    Public Class LayoutItemImageOptions
        Inherits ImageOptionsBase
        Public Property Alignment As ContentAlignment
        Public Property ImageToTextDistance As Integer
    End Class

    ''' <summary>A cell of a layout: its place, caption and options.</summary>
    Public Class BaseLayoutItem
        Inherits Component
        Implements System.ComponentModel.ISupportInitialize
        Private Sub ISupportInitialize_BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Private Sub ISupportInitialize_EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property CustomizationFormText As String = ""
        Public Property Location As Point
        Public Property Size As Size
        Public Property TextVisible As Boolean = True
        Public Property TextSize As Size
        Public Property TextLocation As Locations
        Public Property TextToControlDistance As Integer = 5
        Public Property TextAlignMode As TextAlignModeItem
        Public Property Visibility As LayoutVisibility
        Public Property Spacing As Utils.Padding
        Public Property Padding As Utils.Padding
        Public Property MinSize As Size
        Public Property SizeConstraintsType As SizeConstraintsType
        Public Property Tag As Object
        Public Property Parent As LayoutGroup
        Public ReadOnly Property AppearanceItemCaption As New AppearanceObject()
        Public ReadOnly Property AppearanceItemCaptionDisabled As New AppearanceObject()
        Public ReadOnly Property OptionsToolTip As New BaseLayoutItemOptionsToolTip()
        Public ReadOnly Property ImageOptions As New LayoutItemImageOptions()
        Public ReadOnly Property Bounds As Rectangle
            Get
                Return New Rectangle(Location, Size)
            End Get
        End Property
        Public Property Width As Integer
            Get
                Return Size.Width
            End Get
            Set(value As Integer)
                Size = New Size(value, Size.Height)
            End Set
        End Property
        Public Property Height As Integer
            Get
                Return Size.Height
            End Get
            Set(value As Integer)
                Size = New Size(Size.Width, value)
            End Set
        End Property
    End Class

    Public Class LayoutControlItem
        Inherits BaseLayoutItem
        Public Property Control As Control
        Public Property ControlAlignment As ContentAlignment
    End Class

    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
        Public Sub New()
            TextVisible = False
        End Sub
    End Class

    Public Class SimpleSeparator
        Inherits BaseLayoutItem
        Public Sub New()
            TextVisible = False
        End Sub
    End Class

    Public Class SimpleLabelItem
        Inherits BaseLayoutItem
    End Class

    Public Class LayoutItemContainer
        Inherits BaseLayoutItem
    End Class

    Public Class BaseLayoutItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseLayoutItem)
        Public Sub AddRange(items As BaseLayoutItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class LayoutGroup
        Inherits LayoutItemContainer
        Public Sub New()
            AddHandler Items.Added, Sub(i) i.Parent = Me
        End Sub
        Public ReadOnly Property Items As New LayoutGroupItemCollection()
        Public Property GroupBordersVisible As Boolean = True
        Public Property EnableIndentsWithoutBorders As DefaultBoolean
        Public Property AllowDrawBackground As Boolean = True
        Public Property Expanded As Boolean = True
        Public Property LayoutMode As Integer
        Public Property CaptionImageOptions As New ImageOptionsBase()
        Public ReadOnly Property OptionsItemText As New OptionsItemText()
        Public ReadOnly Property AppearanceTabPage As New AppearanceObject()

        Public Function AddItem() As LayoutControlItem
            Dim i As New LayoutControlItem()
            Items.Add(i)
            Return i
        End Function
        Public Function AddItem(text As String, control As Control) As LayoutControlItem
            Dim i As New LayoutControlItem With {.Text = text, .Control = control}
            Items.Add(i)
            Return i
        End Function
    End Class

    Public Class LayoutGroupItemCollection
        Inherits BaseLayoutItemCollection
        Public Event Added(item As BaseLayoutItem)
        Protected Overrides Sub InsertItem(index As Integer, item As BaseLayoutItem)
            MyBase.InsertItem(index, item)
            RaiseEvent Added(item)
        End Sub
    End Class

    Public Class LayoutControlGroup
        Inherits LayoutGroup
    End Class

    Public Class LayoutControlGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of LayoutControlGroup)
        Public Sub AddRange(groups As BaseLayoutItem())
            For Each g In groups
                If TypeOf g Is LayoutControlGroup Then Add(DirectCast(g, LayoutControlGroup))
            Next
        End Sub
    End Class

    ''' <summary>Groups shown one at a time; the selected one is laid out.</summary>
    Public Class TabbedControlGroup
        Inherits LayoutItemContainer
        Public ReadOnly Property TabPages As New LayoutControlGroupCollection()
        Public Property SelectedTabPage As LayoutControlGroup
        Public Property SelectedTabPageIndex As Integer
            Get
                Return TabPages.IndexOf(SelectedTabPage)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < TabPages.Count Then SelectedTabPage = TabPages(value)
            End Set
        End Property
        Public ReadOnly Property AppearanceTabPage As New AppearanceObject()
    End Class

    Public Class OptionsItemText
        Public Property TextToControlDistance As Integer = 5
        Public Property TextAlignMode As TextAlignModeGroup
    End Class

    Public Class OptionsCustomizationForm
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle?
    End Class

    ''' <summary>A panel that places its controls where its layout items say, each with its caption on the left.</summary>
    Public Class LayoutControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly _captions As New List(Of Label)

        Public Sub New()
            AutoScroll = True
        End Sub

        Public Property Root As LayoutControlGroup
        Public ReadOnly Property HiddenItems As New BaseLayoutItemCollection()
        Public ReadOnly Property OptionsCustomizationForm As New OptionsCustomizationForm()
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        ''' <summary>
        ''' AllowCustomization and OptionsCustomizationForm are only stored: this stub offers no
        ''' runtime customization form, which DevExpress opens when AllowCustomization is True.
        ''' </summary>
        Public Property AllowCustomization As Boolean
        Public Property OptionsView As New Object()
        Public Property MenuManager As Object
        Public Property ToolTipController As ToolTipController

        ''' <summary>
        ''' Items are placed once, when the control is created, at the Location and Size each item
        ''' already holds, and captions become separate Label controls; later changes to items show
        ''' only after ArrangeItems or EndUpdate runs, whereas DevExpress computes item positions
        ''' itself and updates the layout when items change.
        ''' </summary>
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ArrangeItems()
        End Sub

        ''' <summary>Puts each item's control at the item's place, after a caption label.</summary>
        Public Sub ArrangeItems()
            If Root Is Nothing Then Return
            SuspendLayout()
            For Each l In _captions
                Controls.Remove(l)
                l.Dispose()
            Next
            _captions.Clear()
            For Each h In HiddenItems.OfType(Of LayoutControlItem)()
                If h.Control IsNot Nothing Then h.Control.Visible = False
            Next
            Place(Root, Point.Empty, True)
            ResumeLayout()
        End Sub

        Private Sub Place(item As BaseLayoutItem, origin As Point, isRoot As Boolean)
            If item.Visibility = LayoutVisibility.Never OrElse item.Visibility = LayoutVisibility.OnlyInCustomization Then
                Hide(item)
                Return
            End If
            Dim g = TryCast(item, LayoutGroup)
            If g IsNot Nothing Then
                Dim go = If(isRoot, origin, New Point(origin.X + g.Location.X, origin.Y + g.Location.Y))
                Dim inner = go
                If Not isRoot AndAlso g.GroupBordersVisible Then
                    inner = New Point(go.X + 4, go.Y + If(g.TextVisible, 20, 4))
                    If g.TextVisible AndAlso Not String.IsNullOrEmpty(g.Text) Then AddCaption(g.Text, New Rectangle(go.X, go.Y, g.Size.Width, 18), True)
                End If
                For Each c In g.Items
                    Place(c, inner, False)
                Next
                Return
            End If
            Dim t = TryCast(item, TabbedControlGroup)
            If t IsNot Nothing Then
                ' No tab headers are drawn here, so only the selected page (or the first) is shown
                ' and the user cannot switch pages, unlike DevExpress, which draws clickable tabs.
                Dim sel = If(t.SelectedTabPage, t.TabPages.FirstOrDefault())
                For Each p In t.TabPages
                    If p IsNot sel Then Hide(p)
                Next
                If sel IsNot Nothing Then
                    For Each c In sel.Items
                        Place(c, New Point(origin.X + t.Location.X + 4, origin.Y + t.Location.Y + 24), False)
                    Next
                End If
                Return
            End If
            Dim r As New Rectangle(origin.X + item.Location.X, origin.Y + item.Location.Y, item.Size.Width, item.Size.Height)
            Dim ci = TryCast(item, LayoutControlItem)
            If ci IsNot Nothing AndAlso ci.Control IsNot Nothing Then
                Dim tw = 0
                If ci.TextVisible AndAlso Not String.IsNullOrEmpty(ci.Text) Then
                    tw = If(ci.TextSize.Width > 0, ci.TextSize.Width, TextRenderer.MeasureText(ci.Text, Font).Width) + ci.TextToControlDistance
                    AddCaption(ci.Text, New Rectangle(r.X + 2, r.Y + 2, tw, 20), False)
                End If
                If ci.Control.Parent IsNot Me Then Controls.Add(ci.Control)
                ci.Control.Visible = True
                ci.Control.SetBounds(r.X + tw + 2, r.Y + 2, Math.Max(10, r.Width - tw - 4), If(TypeOf ci.Control Is TextBoxBase AndAlso Not DirectCast(ci.Control, TextBoxBase).Multiline, ci.Control.Height, Math.Max(10, r.Height - 4)))
            ElseIf TypeOf item Is SimpleLabelItem Then
                AddCaption(item.Text, r, False)
            End If
        End Sub

        Private Sub Hide(item As BaseLayoutItem)
            Dim ci = TryCast(item, LayoutControlItem)
            If ci IsNot Nothing AndAlso ci.Control IsNot Nothing Then ci.Control.Visible = False
            Dim g = TryCast(item, LayoutGroup)
            If g IsNot Nothing Then
                For Each c In g.Items
                    Hide(c)
                Next
            End If
            Dim t = TryCast(item, TabbedControlGroup)
            If t IsNot Nothing Then
                For Each p In t.TabPages
                    Hide(p)
                Next
            End If
        End Sub

        Private Sub AddCaption(text As String, r As Rectangle, bold As Boolean)
            Dim l As New Label With {.Text = text, .Bounds = r, .AutoEllipsis = True, .TextAlign = ContentAlignment.MiddleLeft}
            If bold Then l.Font = New Font(Font, FontStyle.Bold)
            _captions.Add(l)
            Controls.Add(l)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        ''' <summary>
        ''' BeginUpdate does nothing here, and EndUpdate only reruns ArrangeItems once the handle
        ''' exists; in DevExpress the pair holds layout updates and then refreshes the layout.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
            If IsHandleCreated Then ArrangeItems()
        End Sub
    End Class

End Namespace
