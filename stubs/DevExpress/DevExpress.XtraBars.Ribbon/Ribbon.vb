' Plain stand-in for DevExpress (DevExpress.XtraBars.Ribbon): ribbon form, pages, groups, galleries and status bar on Windows Forms tabs and tool strips, not the vendor's product.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars.Ribbon

    <Flags>
    Public Enum RibbonItemStyles
        [Default] = 0
        Large = 1
        SmallWithText = 2
        SmallWithoutText = 4
        All = 7
    End Enum

    Public Enum RibbonControlStyle
        [Default] = 0
        Office2007 = 1
        Office2010 = 2
        Office2013 = 3
        MacOffice = 4
        TabletOffice = 5
        OfficeUniversal = 6
        Office2019 = 7
        Office = 8
        Office365 = 9
    End Enum

    Public Enum RibbonVisibility
        Auto = 0
        Visible = 1
        Hidden = 2
    End Enum

    Public Enum ShowPageHeadersMode
        [Default] = 0
        Show = 1
        Hide = 2
        ShowOnMultiplePages = 3
    End Enum

    Public Enum ReduceOperationType
        LargeButtons = 0
        SmallButtonsWithText = 1
        ButtonGroups = 2
        Gallery = 3
        CollapseGroup = 4
    End Enum

    Public Enum ReduceOperationBehavior
        [Default] = 0
        [Single] = 1
        UntilAvailable = 2
    End Enum

    Public Class ReduceOperation
        Public Sub New()
        End Sub
        Public Property Behavior As ReduceOperationBehavior
        Public Property Group As RibbonPageGroup
        Public Property GroupName As String
        Public Property ItemLinkIndex As Integer
        Public Property ItemLinksCount As Integer
        Public Property Operation As ReduceOperationType
    End Class

    ''' <summary>A group of commands in a ribbon page.</summary>
    Public Class RibbonPageGroup
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(text As String)
            Me.Text = text
        End Sub
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Visible As Boolean = True
        Public Property CaptionButtonVisible As DefaultBoolean
        Public Property AllowTextClipping As Boolean = True
        Public Property Tag As Object
        Public Property KeyTip As String
        Public ReadOnly Property ImageOptions As New ImageOptionsBase()
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()
    End Class

    Public Class RibbonPageGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPageGroup)
        Public Sub AddRange(groups As RibbonPageGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
    End Class

    ''' <summary>A tab of the ribbon with its groups.</summary>
    Public Class RibbonPage
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(text As String)
            Me.Text = text
        End Sub
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Visible As Boolean = True
        Public Property Tag As Object
        Public Property KeyTip As String
        Public ReadOnly Property ImageOptions As New ImageOptionsBase()
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property Groups As New RibbonPageGroupCollection()
        ''' <summary>
        ''' Reduce operations are kept but never applied in this stub, whereas DevExpress applies
        ''' them in turn to shrink the page's groups as the ribbon gets narrower.
        ''' </summary>
        Public ReadOnly Property ReduceOperations As New List(Of ReduceOperation)
        Friend TabPage As TabPage
    End Class

    Public Class RibbonPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPage)
        Public Event Changed As EventHandler
        Public Sub AddRange(pages As RibbonPage())
            For Each p In pages
                Add(p)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As RibbonPage)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class RibbonPageCategory
        Inherits Component
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Visible As Boolean = True
        Public Property Color As Color
        Public ReadOnly Property Pages As New RibbonPageCollection()
        Public ReadOnly Property Appearance As New AppearanceObject()
    End Class

    Public Class RibbonPageCategoryCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPageCategory)
        Public Sub AddRange(items As RibbonPageCategory())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class RibbonMiniToolbar
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Property ParentControl As Control
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()
        Public Property Alignment As ContentAlignment
    End Class

    Public Class ApplicationMenu
        Inherits PopupMenu
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
        Public Property Name As String = ""
    End Class

    Public Class BackstageViewClientControl
        Inherits Panel
    End Class

    Public Class BackstageViewItemBase
        Inherits Component
        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public ReadOnly Property ImageOptions As New ImageOptionsBase()
        Public Event ItemClick As EventHandler
        Public Sub PerformClick()
            RaiseEvent ItemClick(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class BackstageViewButtonItem
        Inherits BackstageViewItemBase
    End Class

    Public Class BackstageViewTabItem
        Inherits BackstageViewItemBase
        Public Property Selected As Boolean
    End Class

    Public Class BackstageViewItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of BackstageViewItemBase)
        Public Sub AddRange(items As BackstageViewItemBase())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    ''' <summary>The file menu of a ribbon: its items as a vertical list of buttons.</summary>
    Public Class BackstageViewControl
        Inherits Panel
        Public ReadOnly Property Items As New BackstageViewItemCollection()
        Public Property Ribbon As RibbonControl
        Public Property SelectedTab As BackstageViewTabItem
    End Class

    Public Class RecentItemControl
        Inherits Panel
        Public Property Title As String
        Public Property SelectedTab As Object
    End Class

    Public Class GalleryItem
        Public Sub New()
        End Sub
        Public Sub New(image As Image, caption As String, description As String)
            ImageOptions.Image = image : Me.Caption = caption : Me.Description = description
        End Sub
        Public Property Caption As String = ""
        Public Property Description As String
        Public Property Hint As String
        Public Property Value As Object
        Public Property Tag As Object
        Public Property Checked As Boolean
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property SuperTip As SuperToolTip
        Public ReadOnly Property ImageOptions As New GalleryItemImageOptions()
    End Class

    Public Class GalleryItemImageOptions
        Inherits ImageOptionsBase
    End Class

    Public Class GalleryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of GalleryItem)
        Public Sub AddRange(items As GalleryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class GalleryItemGroup
        Public Property Caption As String = ""
        Public Property Visible As Boolean = True
        Public Property Tag As Object
        Public ReadOnly Property Items As New GalleryItemCollection()
    End Class

    Public Class GalleryItemGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of GalleryItemGroup)
        Public Sub AddRange(items As GalleryItemGroup())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class GalleryItemClickEventArgs
        Inherits EventArgs
        Public Sub New(item As GalleryItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As GalleryItem
    End Class

    Public Delegate Sub GalleryItemClickEventHandler(sender As Object, e As GalleryItemClickEventArgs)

    ''' <summary>The items of a gallery, by groups; kept as set.</summary>
    Public Class BaseGallery
        Public Property ImageSize As Size
        Public Property ColumnCount As Integer
        Public Property RowCount As Integer
        Public Property ShowScrollBar As Gallery.ShowScrollBar
        Public Property AllowFilter As Boolean = True
        Public Property AllowHoverImages As Boolean
        Public Property FixedHoverImageSize As Boolean
        Public Property ScaleImages As DefaultBoolean
        Public Property ItemImagePadding As DevExpress.Skins.SkinPaddingEdges
        Public Property ItemImageLocation As Locations
        Public Property ItemImageLayout As DevExpress.Utils.Drawing.ImageLayoutMode
        Public Property ItemCheckMode As Gallery.ItemCheckMode
        Public ReadOnly Property Groups As New GalleryItemGroupCollection()
        Public ReadOnly Property Appearance As New GalleryAppearances()
        Public Event ItemClick As GalleryItemClickEventHandler
        Public Event ItemCheckedChanged As GalleryItemClickEventHandler

        Public Sub PerformItemClick(item As GalleryItem)
            If ItemCheckMode <> Gallery.ItemCheckMode.None Then
                For Each g In Groups
                    For Each i In g.Items
                        If i IsNot item AndAlso ItemCheckMode <> Gallery.ItemCheckMode.Multiple Then i.Checked = False
                    Next
                Next
                item.Checked = True
                RaiseEvent ItemCheckedChanged(Me, New GalleryItemClickEventArgs(item))
            End If
            RaiseEvent ItemClick(Me, New GalleryItemClickEventArgs(item))
        End Sub

        Public Function GetCheckedItems() As List(Of GalleryItem)
            Return Groups.SelectMany(Function(g) g.Items).Where(Function(i) i.Checked).ToList()
        End Function
    End Class

    Public Class GalleryAppearances
    End Class


    ''' <summary>The status bar under a ribbon form; its links show as a status strip.</summary>
    Public Class RibbonStatusBar
        Inherits StatusStrip
        Private _built As Boolean
        Public Sub New()
            Dock = DockStyle.Bottom
            ' This layout keeps right-aligned items at the right edge (Mono's status strip layout ignores Alignment).
            LayoutStyle = ToolStripLayoutStyle.HorizontalStackWithOverflow
            AddHandler ItemLinks.Changed, Sub(s, e) If _built Then Rebuild()
        End Sub
        Public Property Ribbon As RibbonControl
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Rebuild()
        End Sub
        ''' <summary>
        ''' The right-aligned items go first, the last one outermost, so they keep their place at the right edge and in
        ''' their order; left items that do not fit are the ones left out.
        ''' </summary>
        Private Sub Rebuild()
            _built = True
            Items.Clear()
            ItemLinks.FillInto(Items, False)
            For Each i In Items.Cast(Of ToolStripItem)().Where(Function(x) x.Alignment = ToolStripItemAlignment.Right).ToList()
                Items.Remove(i)
                Items.Insert(0, i)
            Next
        End Sub
    End Class

    Public Class RibbonSearchEditItem
        Inherits BarEditItem
    End Class

    ''' <summary>The ribbon: one tab per visible page, each showing its groups as captioned tool strips.</summary>
    Public Class RibbonControl
        Inherits TabControl
        Implements ISupportInitialize

        Private _built As Boolean
        Private _selected As RibbonPage

        Public Sub New()
            Dock = DockStyle.Top
            Height = 112
            AddHandler Pages.Changed, Sub(s, e) If _built Then Rebuild()
        End Sub

        Public ReadOnly Property Pages As New RibbonPageCollection()
        ''' <summary>
        ''' Rebuild adds the pages of visible categories after the ordinary pages as plain tabs, and
        ''' the category's Text and Color are not shown, whereas DevExpress shows contextual pages
        ''' under a colored category header.
        ''' </summary>
        Public ReadOnly Property PageCategories As New RibbonPageCategoryCollection()
        Public ReadOnly Property Items As New BarItems()
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection()
        Public ReadOnly Property MiniToolbars As New List(Of RibbonMiniToolbar)
        ''' <summary>
        ''' Links added here are never shown by this stub, whereas DevExpress shows them in the
        ''' ribbon's Quick Access Toolbar.
        ''' </summary>
        Public ReadOnly Property QuickToolbarItemLinks As New BarItemLinkCollection()
        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem()
        Public ReadOnly Property SearchEditItem As New RibbonSearchEditItem()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Property MaxItemId As Integer
        Public Property ApplicationCaption As String
        Public Property ApplicationDocumentCaption As String
        Public Property RibbonStyle As RibbonControlStyle
        Public Property StatusBar As RibbonStatusBar
        ''' <summary>
        ''' Not read by this stub, so page tabs are always shown, whereas DevExpress hides the page
        ''' headers when this is set to Hide.
        ''' </summary>
        Public Property ShowPageHeadersMode As ShowPageHeadersMode
        ''' <summary>
        ''' Setting this changes nothing in this stub and the ribbon stays at full height, whereas a
        ''' minimized DevExpress ribbon shows only its page headers until a page is clicked.
        ''' </summary>
        Public Property Minimized As Boolean
        Public Property Images As Object
        Public Property LargeImages As Object
        Public Property Controller As Object
        Public Property ToolTipController As ToolTipController
        Public Event SelectedPageChanged As EventHandler
        Public Event ItemClick As ItemClickEventHandler

        Public Property SelectedPage As RibbonPage
            Get
                Return _selected
            End Get
            Set(value As RibbonPage)
                _selected = value
                If value IsNot Nothing AndAlso value.TabPage IsNot Nothing AndAlso TabPages.Contains(value.TabPage) Then SelectedTab = value.TabPage
            End Set
        End Property

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If Not _built Then Rebuild()
        End Sub

        ''' <summary>Builds a tab for each visible page and a tool strip for each group.</summary>
        Public Sub Rebuild()
            _built = True
            For Each i In Items
                If i.Manager Is Nothing Then i.Manager = Me
            Next
            SuspendLayout()
            TabPages.Clear()
            Dim all As New List(Of RibbonPage)(Pages)
            For Each c In PageCategories
                If c.Visible Then all.AddRange(c.Pages)
            Next
            For Each p In all
                If Not p.Visible Then Continue For
                Dim tp As New TabPage(p.Text) With {.Tag = p}
                Dim flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True}
                For Each g In p.Groups
                    If Not g.Visible Then Continue For
                    Dim gb As New GroupBox With {.Text = g.Text, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .Padding = New Padding(2, 2, 2, 2)}
                    ' The strip takes the width of all its items side by side and the group box grows to it (a strip filling the
                    ' box kept the box's first width under Mono, and the items past it went to the strip's overflow).
                    Dim ts As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.None, .AutoSize = True, .LayoutStyle = ToolStripLayoutStyle.HorizontalStackWithOverflow}
                    g.ItemLinks.FillInto(ts.Items, False)
                    gb.Controls.Add(ts)
                    ts.Location = gb.DisplayRectangle.Location
                    flow.Controls.Add(gb)
                Next
                tp.Controls.Add(flow)
                p.TabPage = tp
                TabPages.Add(tp)
            Next
            ResumeLayout()
            If _selected IsNot Nothing Then SelectedPage = _selected
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If SelectedTab IsNot Nothing Then _selected = TryCast(SelectedTab.Tag, RibbonPage)
            RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
        End Sub

        Friend Sub RaiseItemClick(e As ItemClickEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub

        ''' <summary>
        ''' BeginInit, EndInit and ForceInitialize do nothing in this stub, and the tabs are built
        ''' only when the control is first created or Rebuild is called, whereas in DevExpress these
        ''' bracket and complete the control's initialization.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Public Sub ForceInitialize()
        End Sub
    End Class

    ''' <summary>A form with a ribbon at its top.</summary>
    Public Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
        Public Property RibbonVisibility As RibbonVisibility
        ' The side navigation (an accordion) the form shows beside its ribbon.
        Public Property NavigationControl As Control

        Protected Overrides Sub OnLoad(e As EventArgs)
            If Ribbon IsNot Nothing AndAlso RibbonVisibility = RibbonVisibility.Hidden Then Ribbon.Visible = False
            MyBase.OnLoad(e)
        End Sub

        ''' <summary>
        ''' The form keeps the size of its window, and its docked ribbon, pages and status bar fill it:
        ''' under Mono a form that sizes itself to docked contents grows past the screen at each layout.
        ''' </summary>
        Public Overrides Property AutoSize As Boolean
            Get
                ' A value set here is ignored and reading always gives False, whereas a standard
                ' Windows Forms form keeps and returns the value set.
                Return False
            End Get
            Set(value As Boolean)
            End Set
        End Property
    End Class

End Namespace
