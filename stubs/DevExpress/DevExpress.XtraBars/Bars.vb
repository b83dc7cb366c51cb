' Plain stand-in for DevExpress (DevExpress.XtraBars): bar manager, bars and bar items shown as Windows Forms tool strips, not the vendor's product.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars

    Public Enum BarItemVisibility
        Always = 0
        Never = 1
        OnlyInCustomizing = 2
        OnlyInRuntime = 3
    End Enum

    Public Enum BarItemLinkAlignment
        [Default] = 0
        Left = 1
        Right = 2
    End Enum

    Public Enum BarItemPaintStyle
        Standard = 0
        Caption = 1
        CaptionInMenu = 2
        CaptionGlyph = 3
    End Enum

    Public Enum BarButtonStyle
        [Default] = 0
        Check = 1
        DropDown = 2
        CheckDropDown = 3
    End Enum

    Public Enum BarDockStyle
        None = 0
        Left = 1
        Top = 2
        Right = 3
        Bottom = 4
        Standalone = 5
    End Enum

    <Flags>
    Public Enum BarCanDockStyle
        None = 0
        Floating = 1
        Left = 2
        Top = 4
        Right = 8
        Bottom = 16
        Standalone = 32
        All = 63
    End Enum

    Public Enum CheckBoxVisibility
        None = 0
        BeforeText = 1
        AfterText = 2
    End Enum

    Public Class BarShortcut
        Public Sub New()
        End Sub
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public Sub New(key1 As Keys, key2 As Keys)
            Me.Key = key1 : Me.SecondKey = key2
        End Sub
        Public Property Key As Keys
        Public Property SecondKey As Keys
    End Class

    Public Class BarItemImageOptions
        Inherits ImageOptionsBase
        Public Property LargeImage As Image
        Public Property LargeImageIndex As Integer = -1
        Public Property AllowGlyphSkinning As DefaultBoolean
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item : Me.Link = link
        End Sub
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
    End Class

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    ''' <summary>A command of a bar, ribbon or menu; ItemClick is raised when its button is pressed.</summary>
    Public Class BarItem
        Inherits Component

        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private _visibility As BarItemVisibility = BarItemVisibility.Always
        Friend ReadOnly Views As New List(Of ToolStripItem)

        Public Sub New()
        End Sub

        Public Property Name As String = ""
        Public Property Id As Integer
        Public Property Tag As Object
        Public Property Hint As String
        Public Property Description As String
        Public Property SuperTip As SuperToolTip
        Public Property Alignment As BarItemLinkAlignment
        Public Property PaintStyle As BarItemPaintStyle
        Public Property RibbonStyle As Ribbon.RibbonItemStyles = Ribbon.RibbonItemStyles.All
        ''' <summary>
        ''' The shortcut is only stored, so pressing its keys raises nothing in this stub, whereas
        ''' DevExpress raises ItemClick for an item's shortcut.
        ''' </summary>
        Public Property ItemShortcut As BarShortcut
        Public Property AllowHtmlText As DefaultBoolean
        Public Property Manager As Object
        Public Property Border As Integer
        Public Property Size As Size
        Public Property Width As Integer
        ''' <summary>
        ''' ImageIndex and LargeImageIndex are kept but never read, and a view shows only
        ''' ImageOptions.Image or LargeImage, whereas DevExpress also takes the image at this index
        ''' from the manager's Images or LargeImages.
        ''' </summary>
        Public Property ImageIndex As Integer = -1
        Public Property LargeImageIndex As Integer = -1
        Public ReadOnly Property ImageOptions As New BarItemImageOptions()
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property Links As New List(Of BarItemLink)

        Public Property Glyph As Image
            Get
                Return ImageOptions.Image
            End Get
            Set(value As Image)
                ImageOptions.Image = value
            End Set
        End Property


        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                For Each v In Views
                    v.Text = ShownCaption
                Next
            End Set
        End Property

        ' The caption as shown: with AllowHtmlText its formatting tags (<b>, <size=..>, <color=..>) are left out.
        Private ReadOnly Property ShownCaption As String
            Get
                ' DevExpress draws these tags as bold, size and color formatting, but this stub
                ' only removes them, so the text shows plain.
                Return If(AllowHtmlText = DefaultBoolean.True, System.Text.RegularExpressions.Regex.Replace(_caption, "<[^>]*>", ""), _caption)
            End Get
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                For Each v In Views
                    v.Enabled = value
                Next
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(value As BarItemVisibility)
                _visibility = value
                For Each v In Views
                    v.Visible = IsShown
                Next
            End Set
        End Property

        Friend ReadOnly Property IsShown As Boolean
            Get
                Return _visibility = BarItemVisibility.Always OrElse _visibility = BarItemVisibility.OnlyInRuntime
            End Get
        End Property

        Public Event ItemClick As ItemClickEventHandler
        Public Event ItemPress As ItemClickEventHandler

        Public Overridable Sub PerformClick()
            OnClick(Links.FirstOrDefault())
        End Sub

        Protected Friend Overridable Sub OnClick(link As BarItemLink)
            Dim e As New ItemClickEventArgs(Me, link)
            RaiseEvent ItemPress(Me, e)
            RaiseEvent ItemClick(Me, e)
            Dim m = TryCast(Manager, BarManager)
            If m IsNot Nothing Then m.RaiseItemClick(e)
            Dim r = TryCast(Manager, Ribbon.RibbonControl)
            If r IsNot Nothing Then r.RaiseItemClick(e)
        End Sub


        ''' <summary>
        ''' Empty in this stub, whereas DevExpress repaints the item's links; here, views pick up
        ''' Caption, Enabled and Visibility as soon as these are set.
        ''' </summary>
        Public Sub Refresh()
        End Sub

        ''' <summary>Makes the Windows Forms item that shows this bar item in a tool strip or menu.</summary>
        Protected Friend Overridable Function CreateView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim b As ToolStripItem
            If inMenu Then
                b = New ToolStripMenuItem(Caption)
            Else
                b = New ToolStripButton(Caption)
            End If
            AddHandler b.Click, Sub(s, e) OnClick(link)
            Return Decorate(b)
        End Function

        Protected Function Decorate(b As ToolStripItem) As ToolStripItem
            b.Text = ShownCaption
            b.Enabled = Enabled
            b.Visible = IsShown
            b.Image = If(ImageOptions.Image, ImageOptions.LargeImage)
            If Hint IsNot Nothing Then
                b.ToolTipText = Hint
            ElseIf SuperTip IsNot Nothing Then
                b.ToolTipText = SuperTip.ToString()
            End If
            If Alignment = BarItemLinkAlignment.Right Then b.Alignment = ToolStripItemAlignment.Right
            b.Tag = Me
            Views.Add(b)
            Return b
        End Function
    End Class

    ''' <summary>One place where an item shows (a bar, a ribbon group, a menu).</summary>
    Public Class BarItemLink
        Public Sub New(item As BarItem)
            Me.Item = item
            If item IsNot Nothing Then item.Links.Add(Me)
        End Sub
        Public ReadOnly Property Item As BarItem
        Public Property BeginGroup As Boolean
        Public Property Caption As String
            Get
                Return Item.Caption
            End Get
            Set(value As String)
                Item.Caption = value
            End Set
        End Property
        Public Property Visible As Boolean = True
        Public Property KeyTip As String
        Public Property Data As Object
    End Class

    Public Class BarItemLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarItemLink)
        Public Event Changed As EventHandler
        Public Overloads Function Add(item As BarItem) As BarItemLink
            Dim l As New BarItemLink(item)
            MyBase.Add(l)
            RaiseEvent Changed(Me, EventArgs.Empty)
            Return l
        End Function
        Public Overloads Function Add(item As BarItem, beginGroup As Boolean) As BarItemLink
            Dim l = Add(item)
            l.BeginGroup = beginGroup
            Return l
        End Function
        Public Overloads Function Add(item As BarItem, beginGroup As Boolean, keyTip As String) As BarItemLink
            Dim l = Add(item, beginGroup)
            l.KeyTip = keyTip
            Return l
        End Function
        Public Overloads Function Add(item As BarItem, keyTip As String) As BarItemLink
            Dim l = Add(item)
            l.KeyTip = keyTip
            Return l
        End Function
        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Public Overloads Sub Remove(item As BarItem)
            For Each l In Me.Where(Function(x) x.Item Is item).ToList()
                MyBase.Remove(l)
            Next
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Fills a tool strip item collection with the views of these links.</summary>
        Friend Sub FillInto(target As ToolStripItemCollection, inMenu As Boolean)
            For Each l In Me
                If l.Item Is Nothing Then Continue For
                If l.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator())
                target.Add(l.Item.CreateView(l, inMenu))
            Next
        End Sub
    End Class

    Public Class LinkPersistInfo
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item : Me.BeginGroup = beginGroup
        End Sub
        Public Sub New(paintStyle As BarLinkUserDefines, item As BarItem, beginGroup As Boolean)
            Me.Item = item : Me.BeginGroup = beginGroup
        End Sub
        ''' <summary>
        ''' Only item and beginGroup are kept, and the paint style, key tip, visibility, user width
        ''' and user flags passed in are dropped, whereas DevExpress keeps them for the link it
        ''' creates.
        ''' </summary>
        Public Sub New(paintStyle As BarLinkUserDefines, item As BarItem, keyTip As String, beginGroup As Boolean, visible As Boolean, userDefine As Boolean, userWidth As Integer, itemPaintStyle As BarItemPaintStyle)
            Me.Item = item : Me.BeginGroup = beginGroup
        End Sub
        Public Property Item As BarItem
        Public Property BeginGroup As Boolean
    End Class

    <Flags>
    Public Enum BarLinkUserDefines
        None = 0
        Caption = 1
        PaintStyle = 2
        Width = 4
        KeyTip = 8
    End Enum

    Public Class LinksInfo
        Inherits System.Collections.ObjectModel.Collection(Of LinkPersistInfo)
        Public Sub AddRange(items As LinkPersistInfo())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
        Public Sub New()
        End Sub
        Public Sub New(manager As BarManager, caption As String)
            Me.Manager = manager : Me.Caption = caption
        End Sub
        Public Sub New(manager As BarManager, caption As String, imageIndex As Integer)
            Me.New(manager, caption)
            Me.ImageIndex = imageIndex
        End Sub
        ''' <summary>
        ''' ButtonStyle, DropDownControl and Down are only stored, so the item shows as a plain
        ''' button, whereas DevExpress draws a drop-down arrow that opens DropDownControl and shows
        ''' a Check-style button pressed while Down is True.
        ''' </summary>
        Public Property ButtonStyle As BarButtonStyle
        Public Property DropDownControl As Object
        Public Property GroupIndex As Integer
        Public Property Down As Boolean
    End Class

    Public Class BarCheckItem
        Inherits BarItem
        Private _checked As Boolean
        Public Property CheckBoxVisibility As CheckBoxVisibility
        ''' <summary>
        ''' GroupIndex is only stored, so checking this item never unchecks other items with the
        ''' same index, whereas DevExpress makes check items that share a nonzero GroupIndex behave
        ''' as a radio group.
        ''' </summary>
        Public Property GroupIndex As Integer
        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                For Each v In Views.OfType(Of ToolStripButton)()
                    v.Checked = value
                Next
                For Each v In Views.OfType(Of ToolStripMenuItem)()
                    v.Checked = value
                Next
                RaiseEvent CheckedChanged(Me, New ItemClickEventArgs(Me, Nothing))
            End Set
        End Property
        Public Event CheckedChanged As ItemClickEventHandler
        Protected Friend Overrides Sub OnClick(link As BarItemLink)
            Checked = Not Checked
            MyBase.OnClick(link)
        End Sub
        Protected Friend Overrides Function CreateView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim v = MyBase.CreateView(link, inMenu)
            Dim tb = TryCast(v, ToolStripButton)
            If tb IsNot Nothing Then tb.Checked = _checked
            Dim tm = TryCast(v, ToolStripMenuItem)
            If tm IsNot Nothing Then tm.Checked = _checked
            Return v
        End Function
    End Class

    Public Class BarStaticItem
        Inherits BarItem
        Public Property TextAlignment As StringAlignment
        Public Property AutoSize As Integer
        ''' <summary>A label that raises ItemClick when clicked, like any bar item.</summary>
        Protected Friend Overrides Function CreateView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim l As New ToolStripLabel(Caption)
            AddHandler l.Click, Sub(s, e) OnClick(link)
            Return Decorate(l)
        End Function
    End Class

    ''' <summary>A menu item whose links show as a drop-down.</summary>
    Public Class BarSubItem
        Inherits BarItem
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()
        Public ReadOnly Property LinksPersistInfo As New LinksInfo()
        Public Property MenuCaption As String
        Public Event Popup As EventHandler

        Public Sub AddItem(item As BarItem)
            ItemLinks.Add(item)
        End Sub
        Public Sub AddItems(items As BarItem())
            ItemLinks.AddRange(items)
        End Sub

        Protected Friend Overrides Function CreateView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim d As ToolStripDropDownItem
            If inMenu Then d = New ToolStripMenuItem(Caption) Else d = New ToolStripDropDownButton(Caption)
            AddHandler d.DropDownOpening, Sub(s, e)
                                              RaiseEvent Popup(Me, EventArgs.Empty)
                                              d.DropDownItems.Clear()
                                              AllLinks().FillInto(d.DropDownItems, True)
                                          End Sub
            d.DropDownItems.Add(New ToolStripMenuItem(""))
            Return Decorate(d)
        End Function

        Friend Function AllLinks() As BarItemLinkCollection
            Dim c As New BarItemLinkCollection()
            For Each l In ItemLinks
                c.Add(l.Item, l.BeginGroup)
            Next
            For Each p In LinksPersistInfo
                c.Add(p.Item, p.BeginGroup)
            Next
            Return c
        End Function
    End Class

    Public Class BarDockingMenuItem
        Inherits BarSubItem
    End Class

    Public Class BarButtonGroup
        Inherits BarSubItem
    End Class

    ''' <summary>Lists the skins the stand-in knows (the current one ticked); the one picked becomes the program's skin.</summary>
    Public Class SkinRibbonGalleryBarItem
        Inherits BarItem
        Protected Friend Overrides Function CreateView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim d As ToolStripDropDownItem
            If inMenu Then d = New ToolStripMenuItem(Caption) Else d = New ToolStripDropDownButton(Caption)
            For Each s In DevExpress.Skins.SkinManager.Default.Skins
                Dim nombre = s.SkinName
                d.DropDownItems.Add(nombre, Nothing, Sub() DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(nombre))
            Next
            AddHandler d.DropDownOpening, Sub()
                                              For Each mi As ToolStripMenuItem In d.DropDownItems
                                                  mi.Checked = mi.Text = DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName
                                              Next
                                          End Sub
            Return Decorate(d)
        End Function
    End Class

    Public Class SkinPaletteRibbonGalleryBarItem
        Inherits BarItem
    End Class

    Public Class SkinDropDownButtonItem
        Inherits SkinRibbonGalleryBarItem
    End Class

    Public Class SkinPaletteDropDownButtonItem
        Inherits BarItem
    End Class

    ''' <summary>A bar item that hosts an editor made from its repository item; EditValue is the editor's value.</summary>
    Public Class BarEditItem
        Inherits BarItem
        Private _value As Object
        Private _editor As Control

        Public Property Edit As RepositoryItem
        Public Property EditWidth As Integer = 100
        Public Property VisibleWhenVertical As Boolean
        Public Event EditValueChanged As EventHandler
        Public Event ShowingEditor As ItemClickEventHandler

        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                If Object.Equals(_value, value) Then Return
                _value = value
                If _editor IsNot Nothing Then
                    Dim p = _editor.GetType().GetProperty("EditValue")
                    If p IsNot Nothing AndAlso Not Object.Equals(p.GetValue(_editor), value) Then p.SetValue(_editor, value)
                End If
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Friend Overrides Function CreateView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim ed = DevExpress.XtraEditors.EditorFactory.Create(Edit)
            ed.Width = Math.Max(EditWidth, 60)
            Dim p = ed.GetType().GetProperty("EditValue")
            If p IsNot Nothing AndAlso _value IsNot Nothing Then p.SetValue(ed, _value)
            Dim ev = ed.GetType().GetEvent("EditValueChanged")
            If ev IsNot Nothing Then
                ev.AddEventHandler(ed, New EventHandler(Sub(s, e) EditValue = p.GetValue(ed)))
            End If
            _editor = ed
            Dim host As New ToolStripControlHost(ed)
            If Not String.IsNullOrEmpty(Caption) AndAlso Not inMenu Then host.ToolTipText = Caption
            Decorate(host)
            host.Text = ""
            Return host
        End Function
    End Class

    Public Class RibbonGalleryBarItem
        Inherits BarItem
        Public ReadOnly Property Gallery As New Ribbon.BaseGallery()
        Protected Friend Overrides Function CreateView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim d As New ToolStripDropDownButton(Caption)
            For Each g In Gallery.Groups
                For Each gi In g.Items
                    Dim it = gi
                    Dim mi As New ToolStripMenuItem(gi.Caption, gi.ImageOptions.Image, Sub(s, e) Gallery.PerformItemClick(it))
                    mi.ToolTipText = gi.Hint
                    d.DropDownItems.Add(mi)
                Next
            Next
            Return Decorate(d)
        End Function
    End Class

    Public Class BarItems
        Inherits System.Collections.ObjectModel.Collection(Of BarItem)
        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As BarItem
            Get
                Return Me.FirstOrDefault(Function(i) i.Name = name)
            End Get
        End Property
    End Class

    Public Class BarOptions
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DrawDragBorder As Boolean = True
        ''' <summary>
        ''' None of these bar options is read by this stub, whereas in DevExpress UseWholeRow
        ''' stretches the bar across its whole dock row and MultiLine wraps its links onto more
        ''' lines.
        ''' </summary>
        Public Property UseWholeRow As Boolean
        Public Property MultiLine As Boolean
    End Class

    ''' <summary>A toolbar of a bar manager, shown as a tool strip on the manager's form.</summary>
    Public Class Bar
        Public Sub New()
        End Sub
        Public Sub New(manager As BarManager)
            Me.Manager = manager
        End Sub
        Public Sub New(manager As BarManager, name As String)
            Me.Manager = manager : Me.BarName = name
        End Sub
        Public Property Manager As BarManager
        Public Property BarName As String = ""
        Public Property Text As String = ""
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public Property CanDockStyle As BarCanDockStyle = BarCanDockStyle.All
        Public Property StandaloneBarDockControl As Object
        Public Property Visible As Boolean = True
        Public ReadOnly Property OptionsBar As New BarOptions()
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()
        Public ReadOnly Property LinksPersistInfo As New LinksInfo()
        Public Property Appearance As New AppearanceObject()

        Public Sub AddItem(item As BarItem)
            ItemLinks.Add(item)
        End Sub
        Public Sub AddItems(items As BarItem())
            ItemLinks.AddRange(items)
        End Sub

        Friend Function AllLinks() As BarItemLinkCollection
            Dim c As New BarItemLinkCollection()
            For Each p In LinksPersistInfo
                c.Add(p.Item, p.BeginGroup)
            Next
            For Each l In ItemLinks
                c.Add(l.Item, l.BeginGroup)
            Next
            Return c
        End Function
    End Class

    Public Class Bars
        Inherits System.Collections.ObjectModel.Collection(Of Bar)
        Public Sub AddRange(bars As Bar())
            For Each b In bars
                Add(b)
            Next
        End Sub
    End Class

    ''' <summary>Keeps bars and items of a form and shows each bar as a tool strip when the form loads.</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Private _form As Control
        Private _built As Boolean

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Bars As New Bars()
        Public ReadOnly Property Items As New BarItems()
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection()
        Public Property MaxItemId As Integer
        Public Property MainMenu As Bar
        Public Property StatusBar As Bar
        Public Property Images As Object
        Public Property LargeImages As Object
        Public Property Controller As Object
        Public Property DockManager As Object
        Public Property AllowCustomization As Boolean
        Public Property AllowQuickCustomization As Boolean
        Public Property ToolTipController As ToolTipController
        Public Event ItemClick As ItemClickEventHandler

        Friend Sub RaiseItemClick(e As ItemClickEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub

        Public Property Form As Control
            Get
                Return _form
            End Get
            Set(value As Control)
                _form = value
                If _form IsNot Nothing Then AddHandler _form.HandleCreated, Sub(s, e) BuildBars()
            End Set
        End Property

        ''' <summary>Adds a tool strip for each bar to the form (top bars above, the status bar below).</summary>
        Friend Sub BuildBars()
            If _built OrElse _form Is Nothing Then Return
            _built = True
            For Each i In Items
                If i.Manager Is Nothing Then i.Manager = Me
            Next
            For Each b In Bars.Reverse()
                If Not b.Visible Then Continue For
                Dim ts As ToolStrip
                If b Is StatusBar Then ts = New StatusStrip() Else ts = New ToolStrip()
                ' Left, Right, Standalone and floating bars all become top strips in this stub,
                ' and DockRow, DockCol and CanDockStyle are not read, whereas DevExpress docks
                ' each bar at its own edge, row and column.
                ts.Dock = If(b Is StatusBar OrElse b.DockStyle = BarDockStyle.Bottom, DockStyle.Bottom, DockStyle.Top)
                ts.GripStyle = ToolStripGripStyle.Hidden
                b.AllLinks().FillInto(ts.Items, False)
                _form.Controls.Add(ts)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        ''' <summary>
        ''' Empty in this stub, so nothing is held back between the two calls, whereas in DevExpress
        ''' BeginUpdate locks the manager's updates until the matching EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
        End Sub
        Public Sub ForceInitialize()
            BuildBars()
        End Sub
    End Class

    ''' <summary>The place at a form's edge where bars dock; an empty strip here.</summary>
    Public Class BarDockControl
        Inherits Control
        Public Sub New()
            Size = New Size(0, 0)
        End Sub
        Public Property Manager As Object
    End Class

    Public Class StandaloneBarDockControl
        Inherits BarDockControl
    End Class

    Public Class BarAndDockingController
        Inherits Component
        Implements System.ComponentModel.ISupportInitialize
        Private Sub ISupportInitialize_BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Private Sub ISupportInitialize_EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public ReadOnly Property PropertiesDocking As New BarControllerProperties()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
    End Class

    Public Class BarControllerProperties
        Public Property ViewStyle As Docking2010.Views.DockingViewStyle
        Public Property ShowCloseButton As Boolean
    End Class

    Public Class DefaultBarAndDockingController
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public ReadOnly Property Controller As New BarAndDockingController()
    End Class

    Public Class PopupMenu
        Inherits Component
        Implements System.ComponentModel.ISupportInitialize
        Private Sub ISupportInitialize_BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Private Sub ISupportInitialize_EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Sub New(manager As BarManager)
            Me.Manager = manager
        End Sub
        Public Property Manager As Object
        Public Property Ribbon As Object
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection()
        Public ReadOnly Property LinksPersistInfo As New LinksInfo()
        Public Event Popup As EventHandler
        Public Event CloseUp As EventHandler
        Public Sub AddItem(item As BarItem)
            ItemLinks.Add(item)
        End Sub
        Public Sub AddItems(items As BarItem())
            ItemLinks.AddRange(items)
        End Sub
        ''' <summary>
        ''' Only ItemLinks are put into the menu, so links listed only in LinksPersistInfo do not
        ''' appear in this stub, whereas DevExpress shows them as links of the popup menu.
        ''' </summary>
        Public Sub ShowPopup(screenPoint As Point)
            RaiseEvent Popup(Me, EventArgs.Empty)
            Dim m As New ContextMenuStrip()
            ItemLinks.FillInto(m.Items, True)
            AddHandler m.Closed, Sub(s, e) RaiseEvent CloseUp(Me, EventArgs.Empty)
            m.Show(screenPoint)
        End Sub
    End Class

End Namespace
