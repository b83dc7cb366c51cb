' Plain stand-in for DevExpress (DevExpress.Utils): tool tips, image collections and image options, not the vendor's product.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress.Utils

    Public Enum ToolTipAnchor
        [Default] = 0
        Cursor = 1
        [Object] = 2
    End Enum

    Public Enum ToolTipType
        [Default] = 0
        Standard = 1
        SuperTip = 2
        Flyout = 3
    End Enum

    Public Enum ToolTipIconSize
        Small = 0
        Large = 1
    End Enum

    Public Enum ToolTipIconType
        None = 0
        Application = 1
        [Error] = 2
        Exclamation = 3
        Hand = 4
        Information = 5
        Question = 6
        Warning = 7
        WindLogo = 8
    End Enum

    Friend Module HtmlText
        ''' <summary>The text of a string with simple formatting tags (b, i, u, color, br), tags dropped.</summary>
        Public Function Strip(s As String) As String
            If String.IsNullOrEmpty(s) OrElse s.IndexOf("<"c) < 0 Then Return s
            s = System.Text.RegularExpressions.Regex.Replace(s, "<br\s*/?>", Environment.NewLine, System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            Return System.Text.RegularExpressions.Regex.Replace(s, "</?[a-zA-Z][^<>]*>", "")
        End Function
    End Module

    Public Class KeyShortcut
        Public Sub New()
        End Sub
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public Property Key As Keys
        Public Shared ReadOnly Property Empty As KeyShortcut
            Get
                Return New KeyShortcut(Keys.None)
            End Get
        End Property
    End Class

    Public Class ImageOptionsBase
        Public Property Image As Image
        Public Property SvgImage As Svg.SvgImage
        Public Property SvgImageSize As Size
        Public Property ImageIndex As Integer = -1
        Public Property Images As Object
        Public Property SvgImageColorizationMode As SvgImageColorizationMode
        Public Property AllowGlyphSkinning As DefaultBoolean
        Public ReadOnly Property ItemNormal As New ImageCollectionImageOptions()
    End Class

    Public Class ToolTipItemImageOptions
        Inherits ImageOptionsBase
    End Class

    Public MustInherit Class BaseToolTipItem
        Public Property LeftIndent As Integer
        Public Property Appearance As New AppearanceObject()
        Public Property ImageOptions As New ToolTipItemImageOptions()
        Public Property Image As Image
        Public Property AllowHtmlText As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class ToolTipItem
        Inherits BaseToolTipItem
        Public Property Text As String = ""
    End Class

    Public Class ToolTipTitleItem
        Inherits ToolTipItem
    End Class

    Public Class ToolTipSeparatorItem
        Inherits BaseToolTipItem
    End Class

    Public Class ToolTipItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseToolTipItem)
        Public Overloads Function Add(text As String) As ToolTipItem
            Dim t As New ToolTipItem With {.Text = text}
            MyBase.Add(t)
            Return t
        End Function
    End Class

    ''' <summary>A tool tip made of items; shown as the plain text of its items.</summary>
    Public Class SuperToolTip
        Public Property Items As New ToolTipItemCollection()
        Public Property AllowHtmlText As DefaultBoolean = DefaultBoolean.Default

        Public Overrides Function ToString() As String
            Dim parts As New List(Of String)
            For Each i In Items
                Dim t = TryCast(i, ToolTipItem)
                If t IsNot Nothing AndAlso Not String.IsNullOrEmpty(t.Text) Then parts.Add(HtmlText.Strip(t.Text))
            Next
            Return String.Join(Environment.NewLine, parts)
        End Function

        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return Items.Count = 0
            End Get
        End Property
    End Class

    Public Class ToolTipControlInfo
        Public Sub New()
        End Sub
        Public Sub New([object] As Object, text As String)
            Me.Object = [object] : Me.Text = text
        End Sub
        Public Sub New([object] As Object, text As String, title As String)
            Me.New([object], text)
            Me.Title = title
        End Sub
        Public Property [Object] As Object
        Public Property Text As String
        Public Property Title As String
        Public Property SuperTip As SuperToolTip
        Public Property ToolTipType As ToolTipType
        Public Property IconType As ToolTipIconType
        Public Property AllowHtmlText As DefaultBoolean
    End Class

    Public Class ToolTipControllerGetActiveObjectInfoEventArgs
        Inherits EventArgs
        Public Sub New(selectedControl As Control, info As ToolTipControlInfo, controlMousePosition As Point)
            Me.SelectedControl = selectedControl : Me.Info = info : Me.ControlMousePosition = controlMousePosition
        End Sub
        Public ReadOnly Property SelectedControl As Control
        Public Property Info As ToolTipControlInfo
        Public ReadOnly Property ControlMousePosition As Point
    End Class

    Public Delegate Sub ToolTipControllerGetActiveObjectInfoEventHandler(sender As Object, e As ToolTipControllerGetActiveObjectInfoEventArgs)

    ''' <summary>Shows tool tips through a Windows Forms ToolTip.</summary>
    Public Class ToolTipController
        Inherits Component
        Private ReadOnly _tip As New ToolTip()

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>
        ''' Raised only when OnGetActiveObjectInfo is called. Unlike DevExpress, this stub does not
        ''' raise it while the mouse moves over the controls the controller serves.
        ''' </summary>
        Public Event GetActiveObjectInfo As ToolTipControllerGetActiveObjectInfoEventHandler

        ''' <summary>
        ''' These settings are only stored: the Windows Forms ToolTip behind this class never reads
        ''' them, so on screen they change nothing, unlike DevExpress, where they set the tool tip's
        ''' look, shape and icon.
        ''' </summary>
        Public Property Appearance As New AppearanceObject()
        Public Property AllowHtmlText As Boolean
        Public Property ToolTipType As ToolTipType
        Public Property Rounded As Boolean
        Public Property IconType As ToolTipIconType
        Public Property IconSize As ToolTipIconSize
        Public Property KeepWhileHovered As Boolean
        Public Property AutoPopDelay As Integer
            Get
                Return _tip.AutoPopDelay
            End Get
            Set(value As Integer)
                _tip.AutoPopDelay = value
            End Set
        End Property
        Public Property InitialDelay As Integer
            Get
                Return _tip.InitialDelay
            End Get
            Set(value As Integer)
                _tip.InitialDelay = value
            End Set
        End Property
        Public Property ReshowDelay As Integer
            Get
                Return _tip.ReshowDelay
            End Get
            Set(value As Integer)
                _tip.ReshowDelay = value
            End Set
        End Property

        Public Sub SetToolTip(c As Control, text As String)
            _tip.SetToolTip(c, text)
        End Sub
        ''' <summary>
        ''' Does nothing in this stub, so no title is shown; DevExpress shows the title above the
        ''' tool tip text.
        ''' </summary>
        Public Sub SetTitle(c As Control, title As String)
        End Sub
        Public Sub SetSuperTip(c As Control, tip As SuperToolTip)
            ' The super tip is flattened to the plain text of its items, so titles lose their bold
            ' look and separator lines vanish, whereas DevExpress draws each item with its own
            ' formatting. A Nothing tip leaves the control's current tool tip in place.
            If tip IsNot Nothing Then _tip.SetToolTip(c, tip.ToString())
        End Sub
        ''' <summary>
        ''' This and SetToolTipIconType are empty here, so HTML tags and icons are not turned on per
        ''' control as they are in DevExpress.
        ''' </summary>
        Public Sub SetAllowHtmlText(c As Control, value As DefaultBoolean)
        End Sub
        Public Sub SetToolTipIconType(c As Control, value As ToolTipIconType)
        End Sub
        Public Sub ShowHint(text As String)
            ShowHint(text, Control.MousePosition)
        End Sub
        Public Sub ShowHint(text As String, location As Point)
            Dim f = Form.ActiveForm
            If f IsNot Nothing Then _tip.Show(text, f, f.PointToClient(location), 3000)
        End Sub
        Public Sub ShowHint(info As ToolTipControlInfo)
            ' Only Text is shown: the Title and SuperTip of the info are ignored, unlike
            ' DevExpress, which shows them too.
            ShowHint(info.Text)
        End Sub

        Protected Friend Sub OnGetActiveObjectInfo(e As ToolTipControllerGetActiveObjectInfoEventArgs)
            RaiseEvent GetActiveObjectInfo(Me, e)
        End Sub

        Private Shared _default As ToolTipController
        Public Shared ReadOnly Property DefaultController As ToolTipController
            Get
                If _default Is Nothing Then _default = New ToolTipController()
                Return _default
            End Get
        End Property

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class DefaultToolTipController
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public ReadOnly Property DefaultController As ToolTipController
            Get
                Return ToolTipController.DefaultController
            End Get
        End Property
        ''' <summary>
        ''' As in ToolTipController, this and SetTitle and SetToolTipIconType below do nothing here,
        ''' while DevExpress applies them to the control's tool tip.
        ''' </summary>
        Public Sub SetAllowHtmlText(c As Control, value As DefaultBoolean)
        End Sub
        Public Sub SetToolTip(c As Control, text As String)
            DefaultController.SetToolTip(c, text)
        End Sub
        Public Sub SetTitle(c As Control, text As String)
        End Sub
        Public Sub SetSuperTip(c As Control, tip As SuperToolTip)
            DefaultController.SetSuperTip(c, tip)
        End Sub
        Public Sub SetToolTipIconType(c As Control, value As ToolTipIconType)
        End Sub
    End Class

    Public Class ImageCollectionStreamer
    End Class

    Public Class ImageCollectionImageOptions
        Public Property Image As Image
        Public Property SvgImage As Svg.SvgImage
        Public Property SvgImageSize As Size
    End Class

    ''' <summary>Images of an image collection, by index and key.</summary>
    Public Class ImageCollectionImages
        Implements IEnumerable(Of Image)
        Private ReadOnly _images As New List(Of Image)
        Private ReadOnly _keys As New List(Of String)

        Public Function Add(img As Image) As Integer
            _images.Add(img) : _keys.Add("")
            Return _images.Count - 1
        End Function
        Public Function Add(img As Image, key As String) As Integer
            _images.Add(img) : _keys.Add(If(key, ""))
            Return _images.Count - 1
        End Function
        Public Sub AddRange(imgs As Image())
            For Each i In imgs
                Add(i)
            Next
        End Sub
        Public Sub SetKeyName(index As Integer, key As String)
            Do While _keys.Count <= index
                _images.Add(Nothing) : _keys.Add("")
            Loop
            _keys(index) = key
        End Sub
        Public Sub Clear()
            _images.Clear() : _keys.Clear()
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return _images.Count
            End Get
        End Property
        Public ReadOnly Property Keys As IList(Of String)
            Get
                Return _keys.AsReadOnly()
            End Get
        End Property
        Default Public ReadOnly Property Item(index As Integer) As Image
            Get
                If index < 0 OrElse index >= _images.Count Then Return Nothing
                Return _images(index)
            End Get
        End Property
        Default Public ReadOnly Property Item(key As String) As Image
            Get
                Return Item(_keys.IndexOf(key))
            End Get
        End Property
        Public Function GetEnumerator() As IEnumerator(Of Image) Implements IEnumerable(Of Image).GetEnumerator
            Return _images.GetEnumerator()
        End Function
        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _images.GetEnumerator()
        End Function
    End Class

    ''' <summary>A list of images by index and name.</summary>
    Public Class ImageCollection
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property ImageStream As ImageCollectionStreamer
        Public Property TransparentColor As Color
        Public Property ImageSize As Size = New Size(16, 16)
        Public ReadOnly Property Images As New ImageCollectionImages()

        Public Sub AddImage(img As Image)
            Images.Add(img)
        End Sub
        Public Sub AddImage(img As Image, name As String)
            Images.Add(img, name)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' Adds no DPI scaling, so it behaves like a plain ImageCollection; in DevExpress this
    ''' collection scales its images to the screen DPI.
    ''' </summary>
    Public Class DPIAwareImageCollection
        Inherits ImageCollection
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

End Namespace
