' Plain stand-in for DevExpress (DevExpress.XtraEditors.Controls): editor buttons, items, enums and event arguments, not the vendor's product.
Imports System.ComponentModel
Imports System.Drawing
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Glyph = 0
        Close = 1
        Right = 2
        Left = 3
        Up = 4
        Down = 5
        Ellipsis = 6
        Combo = 7
        SpinUp = 8
        SpinDown = 9
        SpinRight = 10
        SpinLeft = 11
        Minus = 12
        Plus = 13
        OK = 14
        Delete = 15
        Undo = 16
        Redo = 17
        Search = 18
        Clear = 19
        DropDown = 20
    End Enum

    Public Enum TextEditStyles
        Standard = 0
        DisableTextEditor = 1
        HideTextEditor = 2
    End Enum

    Public Enum BorderStyles
        NoBorder = 0
        Simple = 1
        Flat = 2
        HotFlat = 3
        UltraFlat = 4
        Style3D = 5
        Office2003 = 6
        [Default] = 7
        Office = 8
        Style = 9
    End Enum

    Public Enum PopupBorderStyles
        [Default] = 0
        Simple = 1
        Flat = 2
        Style3D = 3
        NoBorder = 4
        Office = 5
        Office2003 = 6
    End Enum

    Public Enum PaintStyles
        [Default] = 0
        Light = 1
    End Enum

    Public Enum CameraMenuItemVisibility
        Auto = 0
        Always = 1
        Never = 2
    End Enum

    Public Enum PictureSizeMode
        Clip = 0
        Stretch = 1
        Zoom = 2
        StretchHorizontal = 3
        StretchVertical = 4
        Squeeze = 5
    End Enum

    Public Enum PictureStoreMode
        [Default] = 0
        [Object] = 1
        Image = 2
        ByteArray = 3
    End Enum

    Public Enum SearchMode
        OnlyInPopup = 0
        AutoComplete = 1
        AutoFilter = 2
        AutoSearch = 3
    End Enum

    Public Enum EditValueChangedFiringMode
        [Default] = 0
        Buffered = 1
    End Enum

    Public Enum AutoSlide
        None = 0
        Forward = 1
        Backward = 2
    End Enum

    Public Class EditorButtonImageOptions
        Inherits ImageOptionsBase
        Public Property Location As ImageLocation
    End Class

    ''' <summary>A button of a button editor; kept as set, shown by the editor.</summary>
    Public Class EditorButton
        Public Sub New()
        End Sub
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        Public Sub New(kind As ButtonPredefines, caption As String)
            Me.Kind = kind : Me.Caption = caption
        End Sub
        ''' <summary>
        ''' This stub ignores the four appearance arguments and toolTipAnchor, which DevExpress
        ''' applies to the button. Only imageOptions, when it is not Nothing, and the plain values
        ''' are kept.
        ''' </summary>
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean,
                       imageOptions As EditorButtonImageOptions, shortcut As KeyShortcut,
                       appearance As AppearanceObject, appearanceHovered As AppearanceObject, appearancePressed As AppearanceObject, appearanceDisabled As AppearanceObject,
                       toolTip As String, tag As Object, superTip As SuperToolTip, toolTipAnchor As ToolTipAnchor)
            Me.Kind = kind : Me.Caption = caption : Me.Width = width : Me.Enabled = enabled : Me.Visible = visible : Me.IsLeft = isLeft
            If imageOptions IsNot Nothing Then Me.ImageOptions = imageOptions
            Me.Shortcut = shortcut : Me.ToolTip = toolTip : Me.Tag = tag : Me.SuperTip = superTip
        End Sub
        Public Property Kind As ButtonPredefines = ButtonPredefines.Ellipsis
        Public Property Caption As String = ""
        Public Property Width As Integer = -1
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property IsLeft As Boolean
        Public Property ImageOptions As New EditorButtonImageOptions()
        Public Property Shortcut As KeyShortcut
        Public Property ToolTip As String
        Public Property Tag As Object
        Public Property SuperTip As SuperToolTip
        Public Property Appearance As New AppearanceObject()
        Public Property Image As Image
    End Class

    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)
        Public Sub AddRange(buttons As EditorButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As EditorButton
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    Public Class ChangingEventArgs
        Inherits CancelEventArgs
        Public Sub New(oldValue As Object, newValue As Object)
            Me.OldValue = oldValue : Me.NewValue = newValue
        End Sub
        Public ReadOnly Property OldValue As Object
        Public Property NewValue As Object
    End Class


    ''' <summary>An item of a combo box list: a value with its description.</summary>
    Public Class ListBoxItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Property Value As Object
        Public Property Description As String
        Public Property Tag As Object
        Public Overrides Function ToString() As String
            If Not String.IsNullOrEmpty(Description) Then Return Description
            Return Convert.ToString(Value)
        End Function
    End Class

    Public Class CheckedListBoxItem
        Inherits ListBoxItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object)
            MyBase.New(value)
        End Sub
        Public Sub New(value As Object, isChecked As Boolean)
            MyBase.New(value)
            CheckState = If(isChecked, System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)
        End Sub
        Public Sub New(value As Object, description As String)
            MyBase.New(value)
            Me.Description = description
        End Sub
        Public Sub New(value As Object, description As String, state As System.Windows.Forms.CheckState)
            Me.New(value, description)
            CheckState = state
        End Sub
        Public Sub New(value As Object, description As String, state As System.Windows.Forms.CheckState, enabled As Boolean)
            Me.New(value, description, state)
            Me.Enabled = enabled
        End Sub
        Public Property CheckState As System.Windows.Forms.CheckState
        Public Property Enabled As Boolean = True
        Public Property Checked As Boolean
            Get
                Return CheckState = System.Windows.Forms.CheckState.Checked
            End Get
            Set(value As Boolean)
                CheckState = If(value, System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)
            End Set
        End Property
    End Class

    Public Class ImageListBoxItemImageOptions
        Inherits ImageOptionsBase
    End Class

    Public Class ImageListBoxItem
        Inherits ListBoxItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object)
            MyBase.New(value)
        End Sub
        Public Sub New(value As Object, imageIndex As Integer)
            MyBase.New(value)
            Me.ImageIndex = imageIndex
        End Sub
        Public Sub New(value As Object, description As String, imageOptions As ImageListBoxItemImageOptions, tag As Object)
            MyBase.New(value)
            Me.Description = description : Me.Tag = tag
            If imageOptions IsNot Nothing Then Me.ImageOptions = imageOptions
        End Sub
        Public Property ImageIndex As Integer = -1
        Public Property ImageOptions As New ImageListBoxItemImageOptions()
    End Class

    Public Class RadioGroupItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value : Me.Description = description
        End Sub
        Public Sub New(value As Object, description As String, enabled As Boolean)
            Me.New(value, description)
            Me.Enabled = enabled
        End Sub
        Public Sub New(value As Object, description As String, enabled As Boolean, tag As Object)
            Me.New(value, description, enabled)
            Me.Tag = tag
        End Sub
        Public Sub New(value As Object, description As String, enabled As Boolean, tag As Object, accessibleName As String)
            Me.New(value, description, enabled, tag)
            Me.AccessibleName = accessibleName
        End Sub
        Public Property AccessibleName As String
        Public Property Value As Object
        Public Property Description As String
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
        Public Overrides Function ToString() As String
            Return Description
        End Function
    End Class

    Public Class LookUpColumnInfo
        Public Sub New()
        End Sub
        Public Sub New(fieldName As String)
            Me.FieldName = fieldName : Caption = fieldName
        End Sub
        Public Sub New(fieldName As String, caption As String)
            Me.FieldName = fieldName : Me.Caption = caption
        End Sub
        Public Sub New(fieldName As String, width As Integer)
            Me.FieldName = fieldName : Caption = fieldName : Me.Width = width
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer)
            Me.New(fieldName, caption)
            Me.Width = width
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As FormatType, formatString As String, visible As Boolean, alignment As HorzAlignment)
            Me.New(fieldName, caption, width)
            Me.FormatType = formatType : Me.FormatString = formatString : Me.Visible = visible : Me.Alignment = alignment
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As FormatType, formatString As String, visible As Boolean, alignment As HorzAlignment, sortOrder As Object, allowSort As DefaultBoolean)
            Me.New(fieldName, caption, width, formatType, formatString, visible, alignment)
            Me.SortOrder = sortOrder : Me.AllowSort = allowSort
        End Sub
        Public Property SortOrder As Object
        Public Property AllowSort As DefaultBoolean
        Public Property FieldName As String
        Public Property Caption As String
        Public Property Width As Integer
        Public Property Visible As Boolean = True
        Public Property FormatType As FormatType
        Public Property FormatString As String
        Public Property Alignment As HorzAlignment
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of LookUpColumnInfo)
        Public Sub AddRange(items As LookUpColumnInfo())
            For Each i In items
                Add(i)
            Next
        End Sub
        Default Public Overloads ReadOnly Property Item(fieldName As String) As LookUpColumnInfo
            Get
                Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    ''' <summary>Item-check arguments of the checked list controls (index and new state).</summary>
    Public Class ItemCheckEventArgs
        Inherits EventArgs
        Public Sub New(index As Integer, state As System.Windows.Forms.CheckState)
            Me.Index = index : Me.State = state
        End Sub
        Public ReadOnly Property Index As Integer
        Public ReadOnly Property State As System.Windows.Forms.CheckState
    End Class

    Public Delegate Sub ItemCheckEventHandler(sender As Object, e As ItemCheckEventArgs)

    Public Class BaseContainerValidateEditorEventArgs
        Inherits CancelEventArgs
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Property Value As Object
        Public Property ErrorText As String
        Public Property Valid As Boolean = True
    End Class


    Public Class ImageChangedEventArgs
        Inherits EventArgs
        Public Sub New(index As Integer)
            Me.CurrentIndex = index
        End Sub
        Public ReadOnly Property CurrentIndex As Integer
    End Class

    Public Delegate Sub ImageChangedEventHandler(sender As Object, e As ImageChangedEventArgs)

End Namespace
