' Plain stand-in for DevExpress (DevExpress.XtraEditors.Repository): editor settings objects, not the vendor's product.
Imports System.ComponentModel
Imports System.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask

Namespace DevExpress.XtraEditors.Repository

    Public Class MaskSettings
        Private ReadOnly _values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Friend Mask As MaskProperties
        ''' <summary>A value kept by name; the "mask" given here is the editor's mask (Mask.EditMask).</summary>
        Public Sub [Set](name As String, value As Object)
            _values(name) = value
            If name = "mask" Then Mask.EditMask = CStr(value)
        End Sub
        Public Function [Get](name As String) As Object
            Dim v As Object = Nothing
            _values.TryGetValue(name, v)
            Return v
        End Function
    End Class

    ''' <summary>Settings of an editor; an editor control or a grid column keeps them here.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Private _readOnly As Boolean
        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
            End Set
        End Property
        ''' <summary>
        ''' Only a ReadOnly change raises PropertiesChanged in this stub. DevExpress raises it when
        ''' any property of the item changes.
        ''' </summary>
        Public Event PropertiesChanged As EventHandler
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
        Public Property AccessibleName As String
        Public Property AccessibleDescription As String
        Public Property BorderStyle As BorderStyles
        Public Property AllowHtmlDraw As DefaultBoolean
        Public Property ExportMode As Integer
        Public Property Appearance As New AppearanceObject()
        Public Property AppearanceDisabled As New AppearanceObject()
        Public Property AppearanceFocused As New AppearanceObject()
        Public Property AppearanceReadOnly As New AppearanceObject()
        Public Property DisplayFormat As New FormatInfo()
        Public Property EditFormat As New FormatInfo()
        Public Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Property NullText As String = ""
        Public Property UseReadOnlyAppearance As Boolean = True
        Public Property EditValueChangedFiringMode As EditValueChangedFiringMode

        Public Event EditValueChanged As EventHandler
        Public Event Click As EventHandler

        ''' <summary>The text that shows a value, by the display format.</summary>
        Public Overridable Function GetDisplayText(editValue As Object) As String
            Return DisplayFormat.GetDisplayText(editValue)
        End Function

        Protected Friend Sub RaiseEditValueChanged(sender As Object)
            RaiseEvent EditValueChanged(sender, EventArgs.Empty)
        End Sub

        Public Overridable Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Public Property Mask As New MaskProperties()
        Public Property MaskSettings As New MaskSettings() With {.Mask = Mask}
        Public Property MaxLength As Integer
        Public Property PasswordChar As Char
        Public Property NullValuePrompt As String
        Public Property NullValuePromptShowForEmptyValue As Boolean
        Public Property CharacterCasing As System.Windows.Forms.CharacterCasing
        Public Property ValidateOnEnterKey As Boolean
        Public Property ContextImageOptions As New ImageOptionsBase()
        Public Property AllowGlyphSkinning As DefaultBoolean
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
        Public Property WordWrap As Boolean = True
        Public Property ScrollBars As System.Windows.Forms.ScrollBars
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Public Sub New()
            Buttons.Add(New EditorButton())
        End Sub
        Public Property Buttons As New EditorButtonCollection()
        Public Property ButtonsStyle As BorderStyles
        Public Property TextEditStyle As TextEditStyles = TextEditStyles.Standard
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        Protected Friend Sub RaiseButtonClick(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(sender, e)
            RaiseEvent ButtonPressed(sender, e)
        End Sub
    End Class

    Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItemButtonEdit
        Public Property Caption As String
    End Class

    ''' <summary>A spin editor, with the numeric mask by default.</summary>
    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
        Public Sub New()
            Mask.MaskType = MaskType.Numeric
        End Sub
        Public Property IsFloatValue As Boolean = True
        Public Property MinValue As Decimal
        ''' <summary>
        ''' MaxValue starts at 100 here, and SpinEdit in this stub reads neither limit. In
        ''' DevExpress both limits default to 0, which means the value is not limited.
        ''' </summary>
        Public Property MaxValue As Decimal = 100
    End Class

    Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit
        Public Sub New()
            Buttons.Clear()
            Buttons.Add(New EditorButton(ButtonPredefines.Combo))
        End Sub
        Public Property AppearanceDropDown As New AppearanceObject()
        Public Property PopupSizeable As Boolean = True
        Public Property PopupBorderStyle As PopupBorderStyles
        Public Property AllowDropDownWhenReadOnly As DefaultBoolean
        Public Event Popup As EventHandler
        Public Event CloseUp As EventHandler
    End Class

    Public Class ComboBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of Object)
        Public Event CollectionChanged As EventHandler
        Public Sub AddRange(items As Object())
            For Each i In items
                Add(i)
            Next
        End Sub
        Public Sub AddRange(items As ICollection)
            For Each i In items
                Add(i)
            Next
        End Sub
        ''' <summary>
        ''' BeginUpdate does nothing here, so each change before EndUpdate still raises
        ''' CollectionChanged at once, and EndUpdate raises it again. DevExpress holds change
        ''' notifications back until EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As Object)
            MyBase.SetItem(index, item)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase
        Public Property Items As New ComboBoxItemCollection()
        ''' <summary>
        ''' Sorted is only stored. ComboBoxEdit in this stub lists items in the order they were
        ''' added, while DevExpress sorts them when Sorted is True.
        ''' </summary>
        Public Property Sorted As Boolean
        Public Property CaseSensitiveSearch As Boolean
        Public Property DropDownRows As Integer = 7
        Public Property AutoComplete As Boolean = True
        Public Property ImmediatePopup As Boolean
        Public Event SelectedIndexChanged As EventHandler
    End Class

    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItemComboBox
        Public Property SmallImages As Object
        Public Property LargeImages As Object
        Public Property GlyphAlignment As HorzAlignment
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase
        Public Sub New()
            DisplayFormat.FormatType = FormatType.DateTime : DisplayFormat.FormatString = "d"
            EditFormat.FormatType = FormatType.DateTime : EditFormat.FormatString = "d"
        End Sub
        Public Property CalendarTimeProperties As New RepositoryItemTimeEdit()
        Public Property MinValue As Date = Date.MinValue
        Public Property MaxValue As Date = Date.MaxValue
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
    End Class

    ''' <summary>A calculator editor, with the numeric mask by default.</summary>
    Public Class RepositoryItemCalcEdit
        Inherits RepositoryItemPopupBase
        Public Sub New()
            Mask.MaskType = MaskType.Numeric
        End Sub
        Public Property Precision As Integer = 6
    End Class

    Public Class RepositoryItemColorEdit
        Inherits RepositoryItemPopupBase
        Public Property StoreColorAsInteger As Boolean
        Public Property ShowCustomColors As Boolean = True
    End Class

    Public Class RepositoryItemColorPickEdit
        Inherits RepositoryItemColorEdit
        Public Property AutomaticColor As Color = Color.Black
    End Class

    Public Class RepositoryItemFontEdit
        Inherits RepositoryItemComboBox
    End Class

    Public Class RepositoryItemImageEdit
        Inherits RepositoryItemPopupBase
        Public Property SizeMode As PictureSizeMode
    End Class

    Public Class RepositoryItemPopupContainerEdit
        Inherits RepositoryItemPopupBase
    End Class

    Public Class RepositoryItemPopupGalleryEdit
        Inherits RepositoryItemPopupBase
        Public Property Gallery As Object
    End Class

    ''' <summary>Settings of a checked combo: its items (or a bound list) and how the checked values read.</summary>
    Public Class RepositoryItemCheckedComboBoxEdit
        Inherits RepositoryItemPopupBase
        Public Property Items As New CheckedListBoxItemCollection()
        Public Property DataSource As Object
        Public Property DisplayMember As String = ""
        Public Property ValueMember As String = ""
        Public Property SeparatorChar As Char = ","c
        Public Property SelectAllItemVisible As Boolean = True
        Public Property SelectAllItemCaption As String = "(Select All)"
        Public Property IncrementalSearch As Boolean
        Public Property AllowMultiSelect As Boolean
        Public Property ForceUpdateEditValue As DefaultBoolean
        Public Property HighlightedItemStyle As HighlightStyle
        Public Property ShowButtons As Boolean = True
        Public Property DropDownRows As Integer = 7
        Public Event ItemCheck As ItemCheckEventHandler

        Public Function GetCheckedItems() As Object
            Return String.Join(SeparatorChar & " ", Items.GetCheckedValues().Select(Function(v) Convert.ToString(v)))
        End Function
    End Class

    Public Class CheckedListBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of CheckedListBoxItem)
        Public Event CollectionChanged As EventHandler
        Public Overloads Function Add(value As Object) As Integer
            Dim i = TryCast(value, CheckedListBoxItem)
            If i Is Nothing Then i = New CheckedListBoxItem(value)
            MyBase.Add(i)
            Return Count - 1
        End Function
        Public Overloads Function Add(value As Object, isChecked As Boolean) As Integer
            MyBase.Add(New CheckedListBoxItem(value, isChecked))
            Return Count - 1
        End Function
        Public Overloads Function Add(value As Object, description As String) As Integer
            MyBase.Add(New CheckedListBoxItem(value, description))
            Return Count - 1
        End Function
        Public Overloads Function Add(value As Object, state As System.Windows.Forms.CheckState, enabled As Boolean) As Integer
            MyBase.Add(New CheckedListBoxItem(value, Nothing, state, enabled))
            Return Count - 1
        End Function
        Public Overloads Function Add(value As Object, description As String, state As System.Windows.Forms.CheckState, enabled As Boolean) As Integer
            MyBase.Add(New CheckedListBoxItem(value, description, state, enabled))
            Return Count - 1
        End Function
        Public Sub AddRange(items As CheckedListBoxItem())
            For Each i In items
                MyBase.Add(i)
            Next
        End Sub
        Public Sub AddRange(items As Object())
            For Each i In items
                Add(i)
            Next
        End Sub
        ''' <summary>
        ''' As with the combo box items, BeginUpdate does nothing here and every change raises
        ''' CollectionChanged at once, while DevExpress defers notifications until EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Public Function GetCheckedValues() As List(Of Object)
            Return Me.Where(Function(i) i.CheckState = System.Windows.Forms.CheckState.Checked).Select(Function(i) i.Value).ToList()
        End Function
        Default Public Overloads ReadOnly Property Item(key As Object) As CheckedListBoxItem
            Get
                If TypeOf key Is Integer Then Return MyBase.Item(CInt(key))
                Return Me.FirstOrDefault(Function(i) Object.Equals(i.Value, key))
            End Get
        End Property
        Protected Overrides Sub InsertItem(index As Integer, item As CheckedListBoxItem)
            MyBase.InsertItem(index, item)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class RepositoryItemLookUpEditBase
        Inherits RepositoryItemPopupBase
        Public Property DataSource As Object
        Public Property DisplayMember As String = ""
        Public Property ValueMember As String = ""
        Public Property ImmediatePopup As Boolean
        Public Property BestFitMode As Integer
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemLookUpEditBase
        Public Property Columns As New LookUpColumnInfoCollection()
        Public Property SearchMode As SearchMode
        Public Property ShowFooter As Boolean = True
        Public Property DropDownRows As Integer = 7
    End Class

    Public Enum GridLookUpViewType
        [Default] = 0
        GridView = 1
        BandedView = 2
        AdvBandedView = 3
        CardView = 4
        LayoutView = 5
        WinExplorerView = 6
        TileView = 7
    End Enum

    Public Class RepositoryItemGridLookUpEdit
        Inherits RepositoryItemLookUpEditBase
        ''' <summary>The grid view that shows the list when it drops down.</summary>
        Public Property PopupView As Object
        Public Property ViewType As GridLookUpViewType
        Public Property PopupFilterMode As PopupFilterMode
        Public Property RepositoryItems As New RepositoryItemCollection()
        Public Property AutoComplete As Boolean = True
        Public Function GetIndexByKeyValue(keyValue As Object) As Integer
            Dim list = ListHelper.AsList(DataSource)
            If list Is Nothing Then Return -1
            For i = 0 To list.Count - 1
                If Object.Equals(ListHelper.GetMemberValue(list(i), ValueMember), keyValue) Then Return i
            Next
            Return -1
        End Function
        Public Function GetRowByKeyValue(keyValue As Object) As Object
            Dim i = GetIndexByKeyValue(keyValue)
            If i < 0 Then Return Nothing
            Return ListHelper.AsList(DataSource)(i)
        End Function
    End Class

    Public Class RepositoryItemSearchLookUpEdit
        Inherits RepositoryItemGridLookUpEdit
        Public Property PopupFindMode As FindMode
        Public Property ShowClearButton As Boolean = True
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Public Property Caption As String = ""
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property ValueGrayed As Object
        Public Property GlyphAlignment As HorzAlignment
        Public Property CheckStyle As Integer
        Public Event CheckedChanged As EventHandler
    End Class

    Public Class RepositoryItemToggleSwitch
        Inherits RepositoryItem
        Public Property OnText As String = "On"
        Public Property OffText As String = "Off"
        Public Property ValueOn As Object = True
        Public Property ValueOff As Object = False
        Public Property ShowText As Boolean = True
        Public Property GlyphAlignment As HorzAlignment
        Public Event Toggled As EventHandler
    End Class

    Public Class RadioGroupItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RadioGroupItem)
        Public Event CollectionChanged As EventHandler
        Public Sub AddRange(items As RadioGroupItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As RadioGroupItem)
            MyBase.InsertItem(index, item)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Public Property Items As New RadioGroupItemCollection()
        Public Property Columns As Integer
        Public Property GlyphAlignment As HorzAlignment
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Public Property SizeMode As PictureSizeMode
        Public Property PictureStoreMode As PictureStoreMode
        Public Property InitialImageOptions As New ImageOptionsBase()
        Public Property ShowCameraMenuItem As CameraMenuItemVisibility
        Public Property ShowMenu As Boolean = True
        Public Property PictureAlignment As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property PictureInterpolationMode As System.Drawing.Drawing2D.InterpolationMode
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem
        Public Property Minimum As Integer
        Public Property Maximum As Integer = 100
        Public Property ShowTitle As Boolean
        Public Property [Step] As Integer = 10
    End Class

    Public Class RepositoryItemMarqueeProgressBar
        Inherits RepositoryItem
        Public Property MarqueeAnimationSpeed As Integer = 100
        Public Property Stopped As Boolean
        Public Property ShowTitle As Boolean
    End Class

    Public Class RepositoryItemHypertextLabel
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemRichTextEdit
        Inherits RepositoryItem
        Public Property ShowCaretInReadOnly As Boolean
        Public Property DocumentFormat As Integer
    End Class

    Public Class RepositoryItemSearchControl
        Inherits RepositoryItemComboBox
        Public Property ShowClearButton As Boolean = True
    End Class

    Public Class RepositoryItemPageNumberEdit
        Inherits RepositoryItemTextEdit
        Public Property LabelFormat As String
        Public Property Orientation As System.Windows.Forms.Orientation
    End Class

    Public Class SearchButton
        Inherits EditorButton
        Public Sub New()
            MyBase.New(ButtonPredefines.Search)
        End Sub
    End Class

    Public Class ClearButton
        Inherits EditorButton
        Public Sub New()
            MyBase.New(ButtonPredefines.Clear)
        End Sub
    End Class

    Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RepositoryItem)
        Public Sub AddRange(items As RepositoryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As RepositoryItem
            Get
                Return Me.FirstOrDefault(Function(r) r.Name = name)
            End Get
        End Property
    End Class

    ''' <summary>Reads rows and members of a bound list (DataTable, DataView, BindingSource, IList).</summary>
    Public NotInheritable Class ListHelper
        Public Shared Function AsList(dataSource As Object) As IList
            If dataSource Is Nothing Then Return Nothing
            If TypeOf dataSource Is IList Then Return DirectCast(dataSource, IList)
            Dim ls = TryCast(dataSource, IListSource)
            If ls IsNot Nothing Then Return ls.GetList()
            Dim en = TryCast(dataSource, IEnumerable)
            If en IsNot Nothing Then Return en.Cast(Of Object)().ToList()
            Return Nothing
        End Function

        Public Shared Function GetMemberValue(row As Object, member As String) As Object
            If row Is Nothing Then Return Nothing
            If String.IsNullOrEmpty(member) Then Return row
            Dim drv = TryCast(row, System.Data.DataRowView)
            If drv IsNot Nothing Then
                If drv.Row.Table.Columns.Contains(member) Then Return drv(member)
                Return Nothing
            End If
            Dim dr = TryCast(row, System.Data.DataRow)
            If dr IsNot Nothing Then
                If dr.Table.Columns.Contains(member) Then Return dr(member)
                Return Nothing
            End If
            Dim p = TypeDescriptor.GetProperties(row).Find(member, True)
            If p Is Nothing Then Return Nothing
            Return p.GetValue(row)
        End Function

        ''' <summary>The index of the first row whose member equals the value (or reads as the same text); -1 if none.</summary>
        Public Shared Function IndexOf(list As IList, member As String, value As Object) As Integer
            For i = 0 To list.Count - 1
                Dim k = GetMemberValue(list(i), member)
                If Object.Equals(k, value) OrElse Convert.ToString(k) = Convert.ToString(value) Then Return i
            Next
            Return -1
        End Function
    End Class

End Namespace
