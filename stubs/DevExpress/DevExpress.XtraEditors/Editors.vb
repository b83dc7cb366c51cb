' Plain stand-in for DevExpress (DevExpress.XtraEditors): value editors built on Windows Forms controls, not the vendor's product.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>A text editor: a text box whose EditValue is its value.</summary>
    Public Class TextEdit
        Inherits TextBox
        Protected _props As RepositoryItem
        Private _value As Object
        Private _setting As Boolean

        Public Sub New()
            _props = CreateRepositoryItem()
            AppearanceLink.Link(_props.Appearance, Me)
            AddHandler _props.PropertiesChanged, Sub(s, e) MyBase.ReadOnly = _props.ReadOnly
        End Sub

        Protected Overridable Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTextEdit()
        End Function

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(_props, RepositoryItemTextEdit)
            End Get
        End Property

        Public Property StyleController As Object
        Public Property MenuManager As Object
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Property SuperTip As SuperToolTip
        Public Property ToolTipController As ToolTipController
        Public Property ErrorText As String
        Public Property IsModified As Boolean
        Public Property EnterMoveNextControl As Boolean
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        ''' <summary>
        ''' DoValidate in each editor of this stub returns True without raising any validation
        ''' event. DevExpress runs the editor's validation and returns False when it fails.
        ''' </summary>
        Public Function DoValidate() As Boolean
            Return True
        End Function
        Friend Sub UseProperties(ri As RepositoryItem)
            _props = ri
            AppearanceLink.Link(ri.Appearance, Me)
        End Sub

        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                If Object.Equals(_value, value) Then Return
                _setting = True
                Try
                    _value = value
                    MyBase.Text = _props.GetDisplayText(value)
                Finally
                    _setting = False
                End Try
                OnEditValueChanged()
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If _setting Then Return
            Dim t = MyBase.Text
            If Object.Equals(Convert.ToString(_value), t) AndAlso _value IsNot Nothing Then Return
            ' Typed text becomes the EditValue as a string, whatever the mask. DevExpress converts
            ' text typed under a numeric or date mask to a number or a date.
            _value = If(t = "" AndAlso _value Is Nothing, Nothing, CType(t, Object))
            IsModified = True
            OnEditValueChanged()
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Dim p = TryCast(_props, RepositoryItemTextEdit)
            If p IsNot Nothing Then
                ' PasswordChar and MaxLength are copied only when the control is created, and
                ' CharacterCasing and NullValuePrompt are never applied. DevExpress applies
                ' changes to these properties at any time.
                If p.PasswordChar <> Nothing Then PasswordChar = p.PasswordChar
                If p.MaxLength > 0 Then MaxLength = p.MaxLength
                If p.ReadOnly Then [ReadOnly] = True
            End If
        End Sub

        Protected Overridable Sub OnEditValueChanged()
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            _props.RaiseEditValueChanged(Me)
        End Sub

        Public Event EditValueChanged As EventHandler

    End Class

    ''' <summary>A text editor with buttons; ButtonClick is raised on a double click or F4.</summary>
    Public Class ButtonEdit
        Inherits TextEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemButtonEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(_props, RepositoryItemButtonEdit)
            End Get
        End Property
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        Public Sub PerformClick(button As EditorButton)
            Dim e As New ButtonPressedEventArgs(button)
            RaiseEvent ButtonPressed(Me, e)
            RaiseEvent ButtonClick(Me, e)
            Properties.RaiseButtonClick(Me, e)
        End Sub

        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            ' No buttons are drawn in this stub, so a double click stands for a click on the first
            ' button (Nothing when Buttons is empty). DevExpress draws every button of Buttons and
            ' raises ButtonClick for the one clicked.
            PerformClick(Properties.Buttons.FirstOrDefault())
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.F4 Then PerformClick(Properties.Buttons.FirstOrDefault())
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit
        Public Sub New()
            Multiline = True
            ' Scroll bars are fixed to vertical, and Properties.ScrollBars and WordWrap are never
            ' applied. DevExpress takes both from the properties.
            ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMemoEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(_props, RepositoryItemMemoEdit)
            End Get
        End Property
    End Class

    ''' <summary>A number editor: a NumericUpDown whose Value and EditValue are its number.</summary>
    Public Class SpinEdit
        Inherits NumericUpDown
        Protected _props As RepositoryItem = New RepositoryItemSpinEdit()

        Public Sub New()
            ' The range is left open, and Properties.MinValue, MaxValue and IsFloatValue are never
            ' applied. With DecimalPlaces 0 the box shows whole numbers even when IsFloatValue is
            ' True. DevExpress limits the value to MinValue and MaxValue unless both are 0.
            Minimum = Decimal.MinValue
            Maximum = Decimal.MaxValue
            DecimalPlaces = 0
            AppearanceLink.Link(_props.Appearance, Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return DirectCast(_props, RepositoryItemSpinEdit)
            End Get
        End Property

        Public Property StyleController As Object
        Public Property MenuManager As Object
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Property SuperTip As SuperToolTip
        Public Property ToolTipController As ToolTipController
        Public Property ErrorText As String
        Public Property IsModified As Boolean
        Public Property EnterMoveNextControl As Boolean
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public Function DoValidate() As Boolean
            Return True
        End Function
        Friend Sub UseProperties(ri As RepositoryItem)
            _props = ri
            AppearanceLink.Link(ri.Appearance, Me)
        End Sub

        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(v As Object)
                ' Nothing or DBNull becomes 0 here. A DevExpress SpinEdit keeps a null EditValue
                ' and shows the box empty.
                If v Is Nothing OrElse TypeOf v Is DBNull Then v = 0D
                Value = Convert.ToDecimal(v)
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(e As EventArgs)
            MyBase.OnValueChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            _props.RaiseEditValueChanged(Me)
        End Sub

        Public Event EditValueChanged As EventHandler
    End Class

    ''' <summary>A date editor; EditValue is the date, or Nothing when cleared.</summary>
    Public Class DateEdit
        Inherits DateTimePicker
        Protected _props As RepositoryItem = New RepositoryItemDateEdit()
        Private _value As Object

        Public Sub New()
            Format = DateTimePickerFormat.Short
            AppearanceLink.Link(_props.Appearance, Me)
            ShowEmpty()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(_props, RepositoryItemDateEdit)
            End Get
        End Property

        Public Property StyleController As Object
        Public Property MenuManager As Object
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Property SuperTip As SuperToolTip
        Public Property ToolTipController As ToolTipController
        Public Property ErrorText As String
        Public Property IsModified As Boolean
        Public Property EnterMoveNextControl As Boolean
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public Function DoValidate() As Boolean
            Return True
        End Function
        Friend Sub UseProperties(ri As RepositoryItem)
            _props = ri
            AppearanceLink.Link(ri.Appearance, Me)
        End Sub

        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(v As Object)
                If TypeOf v Is DBNull Then v = Nothing
                If v IsNot Nothing AndAlso Not TypeOf v Is Date Then
                    Dim d As Date
                    If Date.TryParse(Convert.ToString(v), d) Then v = d Else v = Nothing
                End If
                If Object.Equals(_value, v) Then Return
                _value = v
                If v Is Nothing Then
                    ShowEmpty()
                Else
                    ShowDate(CDate(v))
                End If
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                _props.RaiseEditValueChanged(Me)
            End Set
        End Property

        Public Property DateTime As Date
            Get
                If _value Is Nothing Then Return Date.MinValue
                Return CDate(_value)
            End Get
            Set(v As Date)
                EditValue = v
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                If _value Is Nothing Then Return ""
                Return _props.GetDisplayText(_value)
            End Get
            Set(v As String)
                If String.IsNullOrEmpty(v) Then EditValue = Nothing Else EditValue = v
            End Set
        End Property

        Private _internal As Boolean
        Private Sub ShowEmpty()
            Format = DateTimePickerFormat.Custom
            CustomFormat = " "
        End Sub
        Private Sub ShowDate(d As Date)
            _internal = True
            Try
                Dim fs = Properties.DisplayFormat.FormatString
                If String.IsNullOrEmpty(fs) OrElse fs = "d" Then
                    Format = DateTimePickerFormat.Short
                Else
                    Format = DateTimePickerFormat.Custom
                    CustomFormat = If(fs.Length = 1, Globalization.CultureInfo.CurrentCulture.DateTimeFormat.GetAllDateTimePatterns(fs(0))(0), fs)
                End If
                ' Only the picker's own MinDate and MaxDate limit the shown date, and EditValue
                ' keeps the date as given. Properties.MinValue and MaxValue are never read,
                ' whereas DevExpress does not let the user pick a date outside them.
                If d < MinDate Then d = MinDate
                If d > MaxDate Then d = MaxDate
                MyBase.Value = d
            Finally
                _internal = False
            End Try
        End Sub

        Protected Overrides Sub OnValueChanged(e As EventArgs)
            MyBase.OnValueChanged(e)
            If _internal Then Return
            If Object.Equals(_value, MyBase.Value) Then Return
            _value = MyBase.Value
            ShowDate(MyBase.Value)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            _props.RaiseEditValueChanged(Me)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Delete Then EditValue = Nothing
        End Sub

        Public Event EditValueChanged As EventHandler
    End Class

    ''' <summary>A drop-down list editor; its EditValue is the selected item (or the typed text).</summary>
    Public Class ComboBoxEdit
        Inherits ComboBox
        Protected _props As RepositoryItem
        Private _syncing As Boolean

        Public Sub New()
            _props = CreateRepositoryItem()
            AppearanceLink.Link(_props.Appearance, Me)
            EnsureAttached()
        End Sub

        Protected Overridable Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemComboBox()
        End Function

        Public ReadOnly Property Properties As RepositoryItemComboBox
            Get
                EnsureAttached()
                Return DirectCast(_props, RepositoryItemComboBox)
            End Get
        End Property

        Private _attached As ComboBoxItemCollection
        Private Sub EnsureAttached()
            Dim rc = DirectCast(_props, RepositoryItemComboBox)
            If _attached Is rc.Items Then Return
            If _attached IsNot Nothing Then RemoveHandler _attached.CollectionChanged, AddressOf SyncItems
            _attached = rc.Items
            AddHandler _attached.CollectionChanged, AddressOf SyncItems
            SyncItems(Nothing, EventArgs.Empty)
        End Sub

        Public Property StyleController As Object
        Public Property MenuManager As Object
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Property SuperTip As SuperToolTip
        Public Property ToolTipController As ToolTipController
        Public Property ErrorText As String
        Public Property IsModified As Boolean
        Public Property EnterMoveNextControl As Boolean
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public Function DoValidate() As Boolean
            Return True
        End Function
        Friend Sub UseProperties(ri As RepositoryItem)
            _props = ri
            AppearanceLink.Link(ri.Appearance, Me)
        End Sub

        Private Sub SyncItems(sender As Object, e As EventArgs)
            _syncing = True
            Try
                Dim sel = MyBase.SelectedItem
                MyBase.Items.Clear()
                For Each i In _attached
                    MyBase.Items.Add(i)
                Next
                If sel IsNot Nothing AndAlso MyBase.Items.Contains(sel) Then MyBase.SelectedItem = sel
            Finally
                _syncing = False
            End Try
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            EnsureAttached()
            If Properties.TextEditStyle <> TextEditStyles.Standard Then DropDownStyle = ComboBoxStyle.DropDownList
        End Sub

        Public Property EditValue As Object
            Get
                If MyBase.SelectedItem IsNot Nothing Then Return MyBase.SelectedItem
                If String.IsNullOrEmpty(MyBase.Text) Then Return Nothing
                Return MyBase.Text
            End Get
            Set(v As Object)
                If TypeOf v Is DBNull Then v = Nothing
                Dim i = If(v Is Nothing, -1, MyBase.Items.IndexOf(v))
                If i < 0 AndAlso v IsNot Nothing Then
                    For k = 0 To MyBase.Items.Count - 1
                        If Convert.ToString(MyBase.Items(k)) = Convert.ToString(v) Then i = k : Exit For
                    Next
                End If
                If i >= 0 Then
                    MyBase.SelectedIndex = i
                Else
                    MyBase.SelectedIndex = -1
                    If DropDownStyle <> ComboBoxStyle.DropDownList Then MyBase.Text = If(v Is Nothing, "", Convert.ToString(v))
                    RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                End If
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            If _syncing Then Return
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            _props.RaiseEditValueChanged(Me)
        End Sub

        Protected Overrides Sub OnTextUpdate(e As EventArgs)
            MyBase.OnTextUpdate(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Public Event EditValueChanged As EventHandler

        Public Sub ShowPopup()
            If Properties.Items.Count > 0 Then DroppedDown = True
        End Sub
        Public Sub ClosePopup()
            DroppedDown = False
        End Sub
    End Class

    Public Class ImageComboBoxEdit
        Inherits ComboBoxEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemImageComboBox()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemImageComboBox
            Get
                Return DirectCast(_props, RepositoryItemImageComboBox)
            End Get
        End Property
    End Class

    Public Class FontEdit
        Inherits ComboBoxEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemFontEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemFontEdit
            Get
                Return DirectCast(_props, RepositoryItemFontEdit)
            End Get
        End Property
    End Class

    ''' <summary>A box showing the checked items; a click (or F4) drops down a list of check boxes. Its value is the checked values joined by the separator.</summary>
    Public Class CheckedComboBoxEdit
        Inherits TextBox
        Protected _props As RepositoryItem = New RepositoryItemCheckedComboBoxEdit()
        Private _popup As Form
        Private _list As CheckedListBox
        Private _built As Boolean
        Private _updating As Boolean
        Private _lastValue As String = ""

        Public Sub New()
            MyBase.ReadOnly = True
            BackColor = SystemColors.Window
            Cursor = Cursors.Default
            AppearanceLink.Link(_props.Appearance, Me)
            AddHandler Properties.Items.CollectionChanged, Sub(s, e) _built = False
        End Sub

        Public ReadOnly Property Properties As RepositoryItemCheckedComboBoxEdit
            Get
                Return DirectCast(_props, RepositoryItemCheckedComboBoxEdit)
            End Get
        End Property

        Public Property StyleController As Object
        Public Property MenuManager As Object
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Property SuperTip As SuperToolTip
        Public Property ToolTipController As ToolTipController
        Public Property ErrorText As String
        Public Property IsModified As Boolean
        Public Property EnterMoveNextControl As Boolean
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public Function DoValidate() As Boolean
            Return True
        End Function
        Friend Sub UseProperties(ri As RepositoryItem)
            _props = ri
            AppearanceLink.Link(ri.Appearance, Me)
            AddHandler Properties.Items.CollectionChanged, Sub(s, e) _built = False
        End Sub

        ''' <summary>Rows of the bound list become items (value by ValueMember, text by DisplayMember).</summary>
        Private _builtFrom As Object
        Private Sub EnsureItems()
            Dim src = Properties.DataSource
            If src IsNot Nothing Then
                Dim n = ListHelper.AsList(src)?.Count
                If _built AndAlso src Is _builtFrom AndAlso n = Properties.Items.Count Then Return
            ElseIf _built Then
                Return
            End If
            _builtFrom = src
            If src IsNot Nothing Then
                Dim list = ListHelper.AsList(src)
                Dim wasChecked = Properties.Items.GetCheckedValues()
                Properties.Items.Clear()
                If list IsNot Nothing Then
                    For Each row In list
                        Dim v = ListHelper.GetMemberValue(row, Properties.ValueMember)
                        Dim d = Convert.ToString(ListHelper.GetMemberValue(row, Properties.DisplayMember))
                        Properties.Items.Add(New CheckedListBoxItem(v, d, If(wasChecked.Any(Function(c) Object.Equals(c, v) OrElse Convert.ToString(c) = Convert.ToString(v)), CheckState.Checked, CheckState.Unchecked), True))
                    Next
                End If
            End If
            _built = True
        End Sub

        Private Function ValueText() As String
            Return String.Join(Properties.SeparatorChar & " ", Properties.Items.GetCheckedValues().Select(Function(v) Convert.ToString(v)))
        End Function

        Private Function DisplayText() As String
            Return String.Join(Properties.SeparatorChar & " ", Properties.Items.Where(Function(i) i.CheckState = CheckState.Checked).Select(Function(i) i.ToString()))
        End Function

        ''' <summary>Shows the checked items and raises EditValueChanged when the checked values changed.</summary>
        Private Sub Changed()
            MyBase.Text = DisplayText()
            Dim v = ValueText()
            If v = _lastValue Then Return
            _lastValue = v
            IsModified = True
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            _props.RaiseEditValueChanged(Me)
        End Sub

        ''' <summary>The checked values, joined with the separator (as the program reads it); Nothing when none is checked.</summary>
        Public Property EditValue As Object
            Get
                EnsureItems()
                Return If(ValueText() = "", Nothing, ValueText())
            End Get
            Set(v As Object)
                EnsureItems()
                Dim parts As New List(Of String)
                If v IsNot Nothing AndAlso Not TypeOf v Is DBNull Then
                    Dim en = TryCast(v, IEnumerable)
                    If TypeOf v Is String OrElse en Is Nothing Then
                        parts = Convert.ToString(v).Split(Properties.SeparatorChar).Select(Function(s) s.Trim()).Where(Function(s) s <> "").ToList()
                    Else
                        For Each o In en
                            parts.Add(Convert.ToString(o))
                        Next
                    End If
                End If
                For Each i In Properties.Items
                    i.CheckState = If(parts.Contains(Convert.ToString(i.Value)), CheckState.Checked, CheckState.Unchecked)
                Next
                Changed()
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                EnsureItems()
                Return DisplayText()
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property

        Public Sub CheckAll()
            EnsureItems()
            For Each i In Properties.Items
                i.CheckState = CheckState.Checked
            Next
            Changed()
        End Sub

        Public Sub RefreshEditValue()
            _built = False
            EnsureItems()
            MyBase.Text = DisplayText()
        End Sub

        ''' <summary>Drops down a borderless window with a check box per item under the editor.</summary>
        Public Sub ShowPopup()
            If _popup IsNot Nothing Then Return
            EnsureItems()
            ' The list holds only the items, so no select-all row is added whatever
            ' SelectAllItemVisible says. DevExpress shows that row first by default.
            _list = New CheckedListBox With {.CheckOnClick = True, .Dock = DockStyle.Fill, .IntegralHeight = False}
            _updating = True
            For Each i In Properties.Items
                _list.Items.Add(i, i.CheckState = CheckState.Checked)
            Next
            _updating = False
            AddHandler _list.ItemCheck, AddressOf ListItemCheck
            _popup = New Form With {.FormBorderStyle = FormBorderStyle.FixedSingle, .ControlBox = False, .Text = "", .ShowInTaskbar = False, .StartPosition = FormStartPosition.Manual,
                .TopMost = True, .Location = PointToScreen(New Point(0, Height)),
                .ClientSize = New Size(Math.Max(Width, 150), Math.Min(Math.Max(_list.ItemHeight + 4, 1) * Math.Max(1, _list.Items.Count) + 6, 300))}
            _popup.Controls.Add(_list)
            AddHandler _popup.Deactivate, Sub(s, e) ClosePopup()
            AddHandler _list.KeyDown, Sub(s, e) If e.KeyCode = Keys.Escape OrElse e.KeyCode = Keys.Enter Then ClosePopup()
            _popup.Show(FindForm())
        End Sub

        Public Sub ClosePopup()
            Dim p = _popup
            If p Is Nothing Then Return
            _popup = Nothing
            p.Close()
            p.Dispose()
            Changed()
        End Sub

        Private Sub ListItemCheck(sender As Object, e As System.Windows.Forms.ItemCheckEventArgs)
            If _updating Then Return
            Dim item = DirectCast(_list.Items(e.Index), CheckedListBoxItem)
            ' Each check takes effect at once. DevExpress adds OK and Cancel buttons when
            ' ShowButtons is True and applies the checks only on OK.
            item.CheckState = e.NewValue
            RaiseEvent ItemCheck(Me, New Global.DevExpress.XtraEditors.Controls.ItemCheckEventArgs(e.Index, e.NewValue))
            Changed()
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If Enabled AndAlso e.Button = MouseButtons.Left Then
                If _popup Is Nothing Then ShowPopup() Else ClosePopup()
            End If
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.F4 OrElse (e.Alt AndAlso e.KeyCode = Keys.Down) Then ShowPopup()
        End Sub

        Public Event EditValueChanged As EventHandler
        Public Shadows Event ItemCheck As Global.DevExpress.XtraEditors.Controls.ItemCheckEventHandler
    End Class

    ''' <summary>A list lookup: shows the DisplayMember of its DataSource, its EditValue is the ValueMember.</summary>
    Public Class LookUpEdit
        Inherits ComboBox
        Protected _props As RepositoryItem
        Private _binding As Boolean

        Public Sub New()
            _props = CreateRepositoryItem()
            DropDownStyle = ComboBoxStyle.DropDownList
            AppearanceLink.Link(_props.Appearance, Me)
        End Sub

        Protected Overridable Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEdit()
        End Function

        Public ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return DirectCast(_props, RepositoryItemLookUpEdit)
            End Get
        End Property

        Protected ReadOnly Property LookupProperties As RepositoryItemLookUpEditBase
            Get
                Return DirectCast(_props, RepositoryItemLookUpEditBase)
            End Get
        End Property

        Public Property StyleController As Object
        Public Property MenuManager As Object
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Property SuperTip As SuperToolTip
        Public Property ToolTipController As ToolTipController
        Public Property ErrorText As String
        Public Property IsModified As Boolean
        Public Property EnterMoveNextControl As Boolean
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public Function DoValidate() As Boolean
            Return True
        End Function
        Friend Sub UseProperties(ri As RepositoryItem)
            _props = ri
            AppearanceLink.Link(ri.Appearance, Me)
        End Sub

        ' The list shows the rows of the data source as they are; the selected row is the one whose key is EditValue,
        ' so filling the list selects nothing and a value the list does not hold is kept as it is.
        Private _boundTo As Object
        Private _watched As IBindingList
        Private _stale As Boolean
        Private _value As Object
        Private Sub EnsureBound()
            Dim p = LookupProperties
            If p.DataSource Is _boundTo AndAlso Not _stale Then Return
            If _watched IsNot Nothing Then RemoveHandler _watched.ListChanged, AddressOf List_Changed
            _boundTo = p.DataSource
            _watched = TryCast(ListHelper.AsList(_boundTo), IBindingList)
            If _watched IsNot Nothing Then AddHandler _watched.ListChanged, AddressOf List_Changed
            _stale = False
            _binding = True
            Try
                MyBase.Items.Clear()
                ' Each row shows only its DisplayMember, and Properties.Columns, ShowFooter and
                ' DropDownRows are not applied here. DevExpress lays the drop-down out in those
                ' columns.
                MyBase.DisplayMember = p.DisplayMember
                Dim list = ListHelper.AsList(_boundTo)
                If list IsNot Nothing Then
                    For Each r In list
                        MyBase.Items.Add(r)
                    Next
                End If
                MyBase.SelectedIndex = IndexOfValue(_value)
            Finally
                _binding = False
            End Try
        End Sub

        Private Sub List_Changed(sender As Object, e As ListChangedEventArgs)
            If _stale Then Return
            _stale = True
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf EnsureBound))
        End Sub

        Private Function IndexOfValue(v As Object) As Integer
            Return If(v Is Nothing, -1, ListHelper.IndexOf(MyBase.Items, LookupProperties.ValueMember, v))
        End Function

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            EnsureBound()
        End Sub

        Protected Overrides Sub OnDropDown(e As EventArgs)
            EnsureBound()
            MyBase.OnDropDown(e)
        End Sub

        ' A click on the editor opens its list: Mono's combo box drops down only a list that already holds rows.
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            EnsureBound()
            MyBase.OnMouseDown(e)
        End Sub

        Public Property EditValue As Object
            Get
                Return _value
            End Get
            Set(v As Object)
                If TypeOf v Is DBNull Then v = Nothing
                Dim changed = Not Object.Equals(v, _value)
                _value = v
                EnsureBound()
                _binding = True
                MyBase.SelectedIndex = IndexOfValue(v)
                _binding = False
                If Not changed Then Return
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                _props.RaiseEditValueChanged(Me)
            End Set
        End Property

        Public Function GetSelectedDataRow() As Object
            EnsureBound()
            Return MyBase.SelectedItem
        End Function


        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            If _binding Then Return
            MyBase.OnSelectedIndexChanged(e)
            EditValue = If(MyBase.SelectedIndex < 0, Nothing, ListHelper.GetMemberValue(MyBase.SelectedItem, LookupProperties.ValueMember))
        End Sub

        Public Event EditValueChanged As EventHandler

        Public Sub ShowPopup()
            EnsureBound()
            If MyBase.Items.Count > 0 Then DroppedDown = True
        End Sub
        Public Sub ClosePopup()
            DroppedDown = False
        End Sub
    End Class

    ''' <summary>
    ''' The drop-down is the plain LookUpEdit list here, with no grid, so PopupView, ViewType and
    ''' PopupFilterMode have no effect. DevExpress shows the rows in a grid view.
    ''' </summary>
    Public Class GridLookUpEdit
        Inherits LookUpEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemGridLookUpEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemGridLookUpEdit
            Get
                Return DirectCast(_props, RepositoryItemGridLookUpEdit)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' No find panel is shown in this stub, so rows cannot be filtered by typing, unlike the
    ''' DevExpress search box over the grid.
    ''' </summary>
    Public Class SearchLookUpEdit
        Inherits GridLookUpEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemSearchLookUpEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemSearchLookUpEdit
            Get
                Return DirectCast(_props, RepositoryItemSearchLookUpEdit)
            End Get
        End Property
    End Class

    ''' <summary>A check box; EditValue is ValueChecked / ValueUnchecked of its properties.</summary>
    Public Class CheckEdit
        Inherits CheckBox
        Protected _props As RepositoryItem = New RepositoryItemCheckEdit()

        Public Sub New()
            AppearanceLink.Link(_props.Appearance, Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return DirectCast(_props, RepositoryItemCheckEdit)
            End Get
        End Property

        Public Property StyleController As Object
        Public Property MenuManager As Object
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Property SuperTip As SuperToolTip
        Public Property ToolTipController As ToolTipController
        Public Property ErrorText As String
        Public Property IsModified As Boolean
        Public Property EnterMoveNextControl As Boolean
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public Function DoValidate() As Boolean
            Return True
        End Function
        Friend Sub UseProperties(ri As RepositoryItem)
            _props = ri
            AppearanceLink.Link(ri.Appearance, Me)
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If String.IsNullOrEmpty(MyBase.Text) Then MyBase.Text = Properties.Caption
        End Sub

        Public Overrides Property Text As String
            Get
                Return Properties.Caption
            End Get
            Set(value As String)
                Properties.Caption = value
                MyBase.Text = value
            End Set
        End Property

        Public Property EditValue As Object
            Get
                If CheckState = CheckState.Indeterminate Then Return Properties.ValueGrayed
                Return If(Checked, Properties.ValueChecked, Properties.ValueUnchecked)
            End Get
            Set(v As Object)
                ' No value puts the box in the indeterminate state here. DevExpress shows it
                ' grayed when the value equals ValueGrayed and AllowGrayed is on.
                If v Is Nothing OrElse TypeOf v Is DBNull Then
                    Checked = False
                ElseIf Object.Equals(v, Properties.ValueChecked) OrElse Convert.ToString(v) = Convert.ToString(Properties.ValueChecked) Then
                    Checked = True
                ElseIf TypeOf v Is Boolean Then
                    Checked = CBool(v)
                Else
                    Checked = False
                End If
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            _props.RaiseEditValueChanged(Me)
        End Sub

        Public Event EditValueChanged As EventHandler
    End Class

    ''' <summary>An on/off switch; IsOn is its state, Toggled is raised when it changes.</summary>
    Public Class ToggleSwitch
        Inherits CheckBox
        Protected _props As RepositoryItem = New RepositoryItemToggleSwitch()

        Public Sub New()
            AppearanceLink.Link(_props.Appearance, Me)
            MyBase.Text = Properties.OffText
        End Sub

        Public ReadOnly Property Properties As RepositoryItemToggleSwitch
            Get
                Return DirectCast(_props, RepositoryItemToggleSwitch)
            End Get
        End Property

        Public Property StyleController As Object
        Public Property MenuManager As Object
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Property SuperTip As SuperToolTip
        Public Property ToolTipController As ToolTipController
        Public Property ErrorText As String
        Public Property IsModified As Boolean
        Public Property EnterMoveNextControl As Boolean
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public Function DoValidate() As Boolean
            Return True
        End Function
        Friend Sub UseProperties(ri As RepositoryItem)
            _props = ri
            AppearanceLink.Link(ri.Appearance, Me)
        End Sub

        Public Property IsOn As Boolean
            Get
                Return Checked
            End Get
            Set(value As Boolean)
                Checked = value
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return If(Checked, Properties.ValueOn, Properties.ValueOff)
            End Get
            Set(v As Object)
                Checked = v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso (Object.Equals(v, Properties.ValueOn) OrElse Convert.ToString(v) = Convert.ToString(Properties.ValueOn))
            End Set
        End Property

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ' The state shows only as the check box's text, OnText or OffText, and ShowText is
            ' never read. DevExpress draws a switch and hides these texts when ShowText is False.
            MyBase.Text = If(Checked, Properties.OnText, Properties.OffText)
        End Sub

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            MyBase.Text = If(Checked, Properties.OnText, Properties.OffText)
            RaiseEvent Toggled(Me, EventArgs.Empty)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            _props.RaiseEditValueChanged(Me)
        End Sub

        Public Event Toggled As EventHandler
        Public Event EditValueChanged As EventHandler
    End Class

    ''' <summary>A group of radio buttons made from its items; EditValue is the chosen item's value.</summary>
    Public Class RadioGroup
        Inherits Panel
        Protected _props As RepositoryItem = New RepositoryItemRadioGroup()
        Private _index As Integer = -1
        Private _building As Boolean

        Public Sub New()
            AppearanceLink.Link(_props.Appearance, Me)
            AddHandler Properties.Items.CollectionChanged, Sub(s, e)
                                                               ' a value set before the items (designer order) selects its item once it is there
                                                               If _index < 0 AndAlso _pendiente IsNot Nothing Then _index = IndiceDe(_pendiente)
                                                               BuildButtons()
                                                           End Sub
        End Sub

        Private _pendiente As Object

        Private Function IndiceDe(v As Object) As Integer
            For i = 0 To Properties.Items.Count - 1
                If Object.Equals(Properties.Items(i).Value, v) OrElse (v IsNot Nothing AndAlso Convert.ToString(Properties.Items(i).Value) = Convert.ToString(v)) Then Return i
            Next
            Return -1
        End Function

        ''' <summary>The selected item's value as text.</summary>
        Public Overrides Property Text As String
            Get
                If _index < 0 OrElse _index >= Properties.Items.Count Then Return String.Empty
                Return Convert.ToString(Properties.Items(_index).Value)
            End Get
            Set(value As String)
                MyBase.Text = value
            End Set
        End Property

        Public ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return DirectCast(_props, RepositoryItemRadioGroup)
            End Get
        End Property

        Public Property StyleController As Object
        Public Property MenuManager As Object
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Property SuperTip As SuperToolTip
        Public Property ToolTipController As ToolTipController
        Public Property ErrorText As String
        Public Property IsModified As Boolean
        Public Property EnterMoveNextControl As Boolean
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public Function DoValidate() As Boolean
            Return True
        End Function
        Friend Sub UseProperties(ri As RepositoryItem)
            _props = ri
            AppearanceLink.Link(ri.Appearance, Me)
        End Sub

        Private Sub BuildButtons()
            _building = True
            Try
                SuspendLayout()
                Controls.Clear()
                Dim n = Properties.Items.Count
                If n = 0 Then Return
                Dim cols = If(Properties.Columns > 0, Properties.Columns, n)
                Dim rows = CInt(Math.Ceiling(n / cols))
                Dim w = Math.Max(20, Width \ cols)
                Dim h = Math.Max(18, Height \ Math.Max(1, rows))
                For i = 0 To n - 1
                    Dim it = Properties.Items(i)
                    Dim rb As New RadioButton With {.Text = it.Description, .Tag = i, .Enabled = it.Enabled, .AutoSize = False,
                        .Left = (i Mod cols) * w + 2, .Top = (i \ cols) * h, .Width = w - 4, .Height = h, .Checked = (i = _index)}
                    AddHandler rb.CheckedChanged, AddressOf ButtonChecked
                    Controls.Add(rb)
                Next
            Finally
                ResumeLayout()
                _building = False
            End Try
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            If Properties.Items.Count > 0 Then BuildButtons()
        End Sub

        Private Sub ButtonChecked(sender As Object, e As EventArgs)
            If _building Then Return
            Dim rb = DirectCast(sender, RadioButton)
            If rb.Checked Then SelectedIndex = CInt(rb.Tag)
        End Sub

        Public Property SelectedIndex As Integer
            Get
                Return _index
            End Get
            Set(value As Integer)
                If value = _index Then Return
                _index = value
                _building = True
                For Each rb In Controls.OfType(Of RadioButton)()
                    rb.Checked = (CInt(rb.Tag) = value)
                Next
                _building = False
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                _props.RaiseEditValueChanged(Me)
            End Set
        End Property

        Public Property EditValue As Object
            Get
                If _index < 0 OrElse _index >= Properties.Items.Count Then Return Nothing
                Return Properties.Items(_index).Value
            End Get
            Set(v As Object)
                Dim idx = IndiceDe(v)
                _pendiente = If(idx < 0, v, Nothing)
                SelectedIndex = idx
            End Set
        End Property

        Public Event SelectedIndexChanged As EventHandler
        Public Event EditValueChanged As EventHandler
    End Class

    ''' <summary>A picture box; EditValue is the image or its bytes.</summary>
    Public Class PictureEdit
        Inherits PictureBox
        Protected _props As RepositoryItem = New RepositoryItemPictureEdit()
        Private _value As Object

        ''' <summary>
        ''' Zoom is fixed and Properties.SizeMode is never read, and no context menu is built
        ''' whatever ShowMenu says. DevExpress applies SizeMode (Clip by default) and offers cut,
        ''' copy, paste, load and save from a right-click menu.
        ''' </summary>
        Public Sub New()
            SizeMode = PictureBoxSizeMode.Zoom
        End Sub

        Public ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return DirectCast(_props, RepositoryItemPictureEdit)
            End Get
        End Property

        Public Property StyleController As Object
        Public Property MenuManager As Object
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Property SuperTip As SuperToolTip
        Public Property ToolTipController As ToolTipController
        Public Property ErrorText As String
        Public Property IsModified As Boolean
        Public Property EnterMoveNextControl As Boolean
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public Function DoValidate() As Boolean
            Return True
        End Function
        Friend Sub UseProperties(ri As RepositoryItem)
            _props = ri
            AppearanceLink.Link(ri.Appearance, Me)
        End Sub

        Public Property EditValue As Object
            Get
                If Properties.PictureStoreMode = PictureStoreMode.ByteArray AndAlso TypeOf _value Is Image Then
                    Using ms As New IO.MemoryStream()
                        DirectCast(_value, Image).Save(ms, Imaging.ImageFormat.Png)
                        Return ms.ToArray()
                    End Using
                End If
                Return _value
            End Get
            Set(v As Object)
                If TypeOf v Is DBNull Then v = Nothing
                _value = v
                If TypeOf v Is Byte() Then
                    Try
                        MyBase.Image = Image.FromStream(New IO.MemoryStream(DirectCast(v, Byte())))
                    Catch ex As ArgumentException
                        MyBase.Image = Nothing
                    End Try
                Else
                    MyBase.Image = TryCast(v, Image)
                End If
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                _props.RaiseEditValueChanged(Me)
            End Set
        End Property

        Public Shadows Property Image As Image
            Get
                Return MyBase.Image
            End Get
            Set(value As Image)
                EditValue = value
            End Set
        End Property

        Public Event EditValueChanged As EventHandler
    End Class

    ''' <summary>A colour chooser: a button showing the colour; a click opens the colour dialog.</summary>
    Public Class ColorEdit
        Inherits Button
        Protected _props As RepositoryItem
        Private _color As Color = Color.Empty

        Public Sub New()
            _props = CreateRepositoryItem()
        End Sub

        Protected Overridable Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemColorEdit()
        End Function

        Public ReadOnly Property Properties As RepositoryItemColorEdit
            Get
                Return DirectCast(_props, RepositoryItemColorEdit)
            End Get
        End Property

        Private ReadOnly Property AutomaticColor As Color
            Get
                Dim p = TryCast(_props, RepositoryItemColorPickEdit)
                Return If(p Is Nothing, Color.Black, p.AutomaticColor)
            End Get
        End Property

        Public Property StyleController As Object
        Public Property MenuManager As Object
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Property SuperTip As SuperToolTip
        Public Property ToolTipController As ToolTipController
        Public Property ErrorText As String
        Public Property IsModified As Boolean
        Public Property EnterMoveNextControl As Boolean
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public Function DoValidate() As Boolean
            Return True
        End Function
        Friend Sub UseProperties(ri As RepositoryItem)
            _props = ri
            AppearanceLink.Link(ri.Appearance, Me)
        End Sub

        Public Property Color As Color
            Get
                Return _color
            End Get
            Set(value As Color)
                If _color = value Then Return
                _color = value
                BackColor = If(value.IsEmpty OrElse value.A < 255, SystemColors.Control, value)
                MyBase.Text = If(value.IsEmpty, "", If(value.IsNamedColor, value.Name, $"{value.R}, {value.G}, {value.B}"))
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                _props.RaiseEditValueChanged(Me)
            End Set
        End Property

        Public Property EditValue As Object
            Get
                If Properties.StoreColorAsInteger Then Return _color.ToArgb()
                Return _color
            End Get
            Set(v As Object)
                If v Is Nothing OrElse TypeOf v Is DBNull Then
                    Color = Color.Empty
                ElseIf TypeOf v Is Color Then
                    Color = DirectCast(v, Color)
                ElseIf TypeOf v Is Integer Then
                    Color = Color.FromArgb(CInt(v))
                Else
                    Color = ColorTranslator.FromHtml(Convert.ToString(v))
                End If
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            ' A click opens the system colour dialog, with FullOpen taken from ShowCustomColors.
            ' DevExpress instead drops down its own palette of custom, web and system colours.
            Using d As New ColorDialog() With {.Color = If(_color.IsEmpty, AutomaticColor, _color), .FullOpen = Properties.ShowCustomColors}
                If d.ShowDialog(FindForm()) = DialogResult.OK Then Color = d.Color
            End Using
        End Sub

        Public Event EditValueChanged As EventHandler
    End Class

    Public Class ColorPickEdit
        Inherits ColorEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemColorPickEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemColorPickEdit
            Get
                Return DirectCast(_props, RepositoryItemColorPickEdit)
            End Get
        End Property
    End Class

    ''' <summary>A checked list bound to a DataSource (DisplayMember / ValueMember) or to its items.</summary>
    Public Class CheckedListBoxControl
        Inherits CheckedListBox
        Implements System.ComponentModel.ISupportInitialize
        Private Sub ISupportInitialize_BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Private Sub ISupportInitialize_EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Sub New()
            CheckOnClick = True
            AppearanceLink.Link(Appearance, Me)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public Property IncrementalSearch As Boolean
        Public Property CheckStyle As Integer
        ' Kept, not handed to the CheckedListBox, which refuses multi-selection.
        Public Shadows Property SelectionMode As SelectionMode
        Public Property HotTrackItems As Boolean

        Public Shadows Property DataSource As Object
            Get
                Return MyBase.DataSource
            End Get
            Set(value As Object)
                Dim bs = TryCast(value, BindingSource)
                If bs IsNot Nothing Then
                    AddHandler bs.DataMemberChanged, Sub() If bs.DataMember <> "" Then _miembro = bs.DataMember
                    AddHandler bs.DataSourceChanged, Sub() ResuelveMiembro(bs)
                End If
                MyBase.DataSource = value
            End Set
        End Property

        Private _miembro As String = ""

        ' Mono's BindingSource drops a DataMember that names a table of the DataSet behind another BindingSource
        ' (.NET keeps it and lists that table): the table is then bound from the DataSet itself.
        Private Sub ResuelveMiembro(bs As BindingSource)
            Dim interno = TryCast(bs.DataSource, BindingSource)
            If interno Is Nothing OrElse bs.DataMember <> "" OrElse _miembro = "" Then Return
            Dim aplica = Sub()
                             If interno.DataMember = "" AndAlso TypeOf interno.DataSource Is System.Data.DataSet AndAlso bs.DataSource Is interno Then
                                 bs.DataSource = interno.DataSource
                                 bs.DataMember = _miembro
                             End If
                         End Sub
            AddHandler interno.DataSourceChanged, Sub() aplica()
            aplica()
        End Sub

        Public Shadows Property DisplayMember As String
            Get
                Return MyBase.DisplayMember
            End Get
            Set(value As String)
                MyBase.DisplayMember = value
            End Set
        End Property

        Public Shadows Property ValueMember As String
            Get
                Return MyBase.ValueMember
            End Get
            Set(value As String)
                MyBase.ValueMember = value
            End Set
        End Property

        Public ReadOnly Property ItemCount As Integer
            Get
                Return MyBase.Items.Count
            End Get
        End Property

        Public Function GetItemValue(index As Integer) As Object
            Dim row = MyBase.Items(index)
            If String.IsNullOrEmpty(ValueMember) Then
                Dim li = TryCast(row, ListBoxItem)
                If li IsNot Nothing Then Return li.Value
                Return row
            End If
            Return ListHelper.GetMemberValue(row, ValueMember)
        End Function


        Public Shadows Sub SetItemChecked(index As Integer, value As Boolean)
            MyBase.SetItemChecked(index, value)
        End Sub

        Public Sub UnCheckAll()
            For i = 0 To MyBase.Items.Count - 1
                MyBase.SetItemChecked(i, False)
            Next
        End Sub

        Public Sub CheckAll()
            For i = 0 To MyBase.Items.Count - 1
                MyBase.SetItemChecked(i, True)
            Next
        End Sub

        Public Shadows Event ItemCheck As Global.DevExpress.XtraEditors.Controls.ItemCheckEventHandler

        Protected Overrides Sub OnItemCheck(ice As System.Windows.Forms.ItemCheckEventArgs)
            MyBase.OnItemCheck(ice)
            Dim idx = ice.Index, st = ice.NewValue
            ' raised after the state is stored, so CheckedItems already reads the new state
            If IsHandleCreated Then
                BeginInvoke(New MethodInvoker(Sub() RaiseEvent ItemCheck(Me, New Global.DevExpress.XtraEditors.Controls.ItemCheckEventArgs(idx, st))))
            Else
                RaiseEvent ItemCheck(Me, New Global.DevExpress.XtraEditors.Controls.ItemCheckEventArgs(idx, st))
            End If
        End Sub
    End Class

    ''' <summary>A list box of items with images; draws each item's image and description.</summary>
    Public Class ImageListBoxControl
        Inherits ListBox
        Implements System.ComponentModel.ISupportInitialize
        Private Sub ISupportInitialize_BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Private Sub ISupportInitialize_EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Private _items As ImageListBoxItemCollection

        Public Sub New()
            DrawMode = DrawMode.OwnerDrawFixed
            ItemHeight = 20
            AppearanceLink.Link(Appearance, Me)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceSelected As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
        Public ReadOnly Property ContextButtonOptions As New ContextButtonOptions()
        Public Property ToolTipTitle As String
        Public Property ImageList As Object
        Public Property HotTrackItems As Boolean
        Public Property ShowFocusRect As Boolean = True
        Public Shadows Property BorderStyle As BorderStyles

        Public Shadows ReadOnly Property Items As ImageListBoxItemCollection
            Get
                If _items Is Nothing Then _items = New ImageListBoxItemCollection(Me)
                Return _items
            End Get
        End Property

        Friend ReadOnly Property BaseItems As ObjectCollection
            Get
                Return MyBase.Items
            End Get
        End Property

        Private Function ImageOf(it As ImageListBoxItem) As Image
            If it Is Nothing Then Return Nothing
            If it.ImageOptions.Image IsNot Nothing Then Return it.ImageOptions.Image
            Dim ic = TryCast(ImageList, ImageCollection)
            If ic IsNot Nothing Then Return ic.Images(it.ImageIndex)
            Dim il = TryCast(ImageList, ImageList)
            If il IsNot Nothing AndAlso it.ImageIndex >= 0 AndAlso it.ImageIndex < il.Images.Count Then Return il.Images(it.ImageIndex)
            Return Nothing
        End Function

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            ' Selected rows take the system highlight from DrawBackground, and AppearanceSelected
            ' is never read. DevExpress paints selected items with it.
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < MyBase.Items.Count Then
                Dim it = TryCast(MyBase.Items(e.Index), ImageListBoxItem)
                Dim x = e.Bounds.X + 2
                Dim img = ImageOf(it)
                If img IsNot Nothing Then
                    Dim h = Math.Min(e.Bounds.Height - 2, img.Height)
                    e.Graphics.DrawImage(img, New Rectangle(x, e.Bounds.Y + 1, h, h))
                    x += h + 4
                End If
                TextRenderer.DrawText(e.Graphics, Convert.ToString(MyBase.Items(e.Index)), e.Font, New Rectangle(x, e.Bounds.Y, e.Bounds.Right - x, e.Bounds.Height), e.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
            End If
            If ShowFocusRect Then e.DrawFocusRectangle()
        End Sub
    End Class

    Public Class ImageListBoxItemCollection
        Implements IEnumerable
        Private ReadOnly _owner As ImageListBoxControl
        Friend Sub New(owner As ImageListBoxControl)
            _owner = owner
        End Sub
        Public Function Add(item As ImageListBoxItem) As Integer
            Return _owner.BaseItems.Add(item)
        End Function
        Public Function Add(value As Object) As Integer
            Return Add(New ImageListBoxItem(value))
        End Function
        Public Function Add(value As Object, imageIndex As Integer) As Integer
            Return Add(New ImageListBoxItem(value, imageIndex))
        End Function
        Public Sub AddRange(items As ImageListBoxItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Public Sub Clear()
            _owner.BaseItems.Clear()
        End Sub
        Public Sub RemoveAt(index As Integer)
            _owner.BaseItems.RemoveAt(index)
        End Sub
        Public Sub BeginUpdate()
            _owner.BeginUpdate()
        End Sub
        Public Sub EndUpdate()
            _owner.EndUpdate()
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return _owner.BaseItems.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(index As Integer) As ImageListBoxItem
            Get
                Return TryCast(_owner.BaseItems(index), ImageListBoxItem)
            End Get
        End Property
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _owner.BaseItems.GetEnumerator()
        End Function
    End Class

    Public Enum PopupFilterMode
        [Default] = 0
        StartsWith = 1
        Contains = 2
    End Enum

    Public Enum FindMode
        [Default] = 0
        Always = 1
        FindClick = 2
    End Enum

    Public Enum HighlightStyle
        [Default] = 0
        Standard = 1
        Skinned = 2
    End Enum

    Public Enum FormBorderEffect
        [Default] = 0
        None = 1
        Shadow = 2
        Glow = 3
    End Enum

    ''' <summary>Program-wide editor settings; kept, drawing stays Windows Forms'.</summary>
    Public NotInheritable Class WindowsFormsSettings
        ''' <summary>
        ''' DefaultFont is only stored, and none of the editors above reads it. DevExpress uses it
        ''' as the default font of its controls.
        ''' </summary>
        Public Shared Property DefaultFont As Font
        Public Shared Sub ForceDirectXPaint()
        End Sub
        Public Shared Sub EnableFormSkins()
        End Sub
        ''' <summary>
        ''' SetDPIAware and SetPerMonitorDpiAware leave the process's DPI awareness as it is here.
        ''' DevExpress makes the process DPI-aware.
        ''' </summary>
        Public Shared Sub SetDPIAware()
        End Sub
        Public Shared Sub SetPerMonitorDpiAware()
        End Sub
    End Class

    ''' <summary>Makes the editor control that edits with a given repository item (bar edit items, in-place editors).</summary>
    Public NotInheritable Class EditorFactory
        Public Shared Function Create(ri As RepositoryItem) As Control
            Dim c As Control
            Select Case True
                Case TypeOf ri Is RepositoryItemCheckedComboBoxEdit : c = New CheckedComboBoxEdit()
                Case TypeOf ri Is RepositoryItemSearchLookUpEdit : c = New SearchLookUpEdit()
                Case TypeOf ri Is RepositoryItemGridLookUpEdit : c = New GridLookUpEdit()
                Case TypeOf ri Is RepositoryItemLookUpEditBase : c = New LookUpEdit()
                Case TypeOf ri Is RepositoryItemImageComboBox : c = New ImageComboBoxEdit()
                Case TypeOf ri Is RepositoryItemComboBox : c = New ComboBoxEdit()
                Case TypeOf ri Is RepositoryItemDateEdit : c = New DateEdit()
                Case TypeOf ri Is RepositoryItemSpinEdit : c = New SpinEdit()
                Case TypeOf ri Is RepositoryItemColorPickEdit : c = New ColorPickEdit()
                Case TypeOf ri Is RepositoryItemColorEdit : c = New ColorEdit()
                Case TypeOf ri Is RepositoryItemCheckEdit : c = New CheckEdit()
                Case TypeOf ri Is RepositoryItemToggleSwitch : c = New ToggleSwitch()
                Case TypeOf ri Is RepositoryItemRadioGroup : c = New RadioGroup()
                Case TypeOf ri Is RepositoryItemPictureEdit : c = New PictureEdit()
                Case TypeOf ri Is RepositoryItemMemoEdit : c = New MemoEdit()
                Case TypeOf ri Is RepositoryItemButtonEdit : c = New ButtonEdit()
                Case TypeOf ri Is RepositoryItemTextEdit : c = New TextEdit()
                Case TypeOf ri Is RepositoryItemMarqueeProgressBar : c = New ProgressBar() With {.Style = ProgressBarStyle.Marquee}
                Case TypeOf ri Is RepositoryItemProgressBar : c = New ProgressBar()
                Case Else : c = New TextEdit()
            End Select
            Dim m = c.GetType().GetMethod("UseProperties", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance)
            If ri IsNot Nothing AndAlso m IsNot Nothing Then
                Dim pt = c.GetType().GetProperty("Properties", Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly)
                If pt Is Nothing OrElse pt.PropertyType.IsInstanceOfType(ri) Then m.Invoke(c, New Object() {ri})
            End If
            Return c
        End Function
    End Class

    Public Class ContextButtonOptions
        Public Property AllowGlyphSkinning As Boolean
        Public Property AllowHtmlText As Boolean
        Public Property AllowHtmlTextInToolTip As DefaultBoolean
        Public Property AnimationTime As Integer
        Public Property AnimationType As ContextAnimationType
    End Class

End Namespace
