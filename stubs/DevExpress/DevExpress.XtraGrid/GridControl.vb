' Plain stand-in for DevExpress (DevExpress.XtraGrid): the grid control, shown with a Windows Forms DataGridView; not the vendor's product.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid

    ''' <summary>Shows its DataSource (with DataMember) through the visible columns of its MainView.</summary>
    Public Class GridControl
        Inherits DevExpress.XtraEditors.Container.EditorContainer
        Implements ISupportInitialize, DevExpress.XtraPrinting.IPlainPrintable

        Public Const NewItemRowHandle As Integer = ColumnView.NewItemRowHandle
        Public Const InvalidRowHandle As Integer = ColumnView.InvalidRowHandle
        Public Const AutoFilterRowHandle As Integer = Integer.MinValue + 2

        Private ReadOnly _dgv As DataGridView
        Private ReadOnly _footer As New Label() With {.Dock = DockStyle.Bottom, .Height = 22, .Visible = False, .TextAlign = ContentAlignment.MiddleLeft, .BorderStyle = BorderStyle.FixedSingle}
        Private _mainView As BaseView
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _init As Integer

        Public Sub New()
            _dgv = New InnerGrid() With {
                .Dock = DockStyle.Fill,
                .AutoGenerateColumns = False,
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect,
                .RowHeadersWidth = 24,
                .BackgroundColor = SystemColors.Window,
                .EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2}
            Controls.Add(_dgv)
            Controls.Add(_footer)
            AddHandler _dgv.KeyDown, Sub(s, e) RaiseEvent ProcessGridKey(Me, e)
        End Sub

        Public ReadOnly Property ViewCollection As New ItemCollection(Of BaseView)
        Public ReadOnly Property LevelTree As New GridLevelNode()
        Public Property MenuManager As Object
        Public Property ToolTipController As Object
        Public Property UseEmbeddedNavigator As Boolean
        Public Property EmbeddedNavigator As New GridControlNavigator()

        Public Event ProcessGridKey As KeyEventHandler

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                Dim old = TryCast(_mainView, ColumnView)
                If old IsNot Nothing Then
                    old.Detach()
                    RemoveHandler old.LayoutRebuilt, AddressOf UpdateFooter
                End If
                If TypeOf value Is ColumnView Then AddHandler DirectCast(value, ColumnView).LayoutRebuilt, AddressOf UpdateFooter
                _mainView = value
                If value IsNot Nothing Then
                    value.GridControl = Me
                    If Not ViewCollection.Contains(value) Then ViewCollection.Add(value)
                End If
                Bind()
            End Set
        End Property

        Public ReadOnly Property DefaultView As BaseView
            Get
                Return _mainView
            End Get
        End Property

        Public ReadOnly Property FocusedView As BaseView
            Get
                Return _mainView
            End Get
        End Property

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Bind()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = If(value, "")
                Bind()
            End Set
        End Property

        Private Function MainColumnView() As ColumnView
            If _mainView Is Nothing Then MainView = New DevExpress.XtraGrid.Views.Grid.GridView(Me)
            Return TryCast(_mainView, ColumnView)
        End Function

        Private Sub Bind()
            If _init > 0 Then Return
            Dim v = MainColumnView()
            If v Is Nothing Then Return
            v.SetDataSource(_dataSource, _dataMember)
            v.Attach(_dgv)
        End Sub

        ''' <summary>Shows the main view's column summaries under the rows when its footer is on, and its group panel (an empty band) above the column headers when that is on.</summary>
        Private _footerPending As Boolean

        Private Sub UpdateFooter(sender As Object, e As EventArgs)
            If _footerPending OrElse Not IsHandleCreated Then Return
            _footerPending = True
            BeginInvoke(New MethodInvoker(AddressOf ShowFooter))
        End Sub

        Private Sub ShowFooter()
            _footerPending = False
            Dim gv = TryCast(_mainView, DevExpress.XtraGrid.Views.Grid.GridView)
            Padding = New Padding(0, If(gv Is Nothing, 0, gv.GroupPanelHeight()), 0, 0)
            Dim show = gv IsNot Nothing AndAlso gv.OptionsView.ShowFooter AndAlso gv.Columns.Any(Function(c) c.Summary.Count > 0)
            _footer.Visible = show
            If show Then _footer.Text = gv.FooterText()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            ' a flag, not a count: the main window's designer parts begin some grids twice and end them once
            _init = 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _init > 0 Then _init -= 1
            If _init = 0 Then Bind()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Dim v = TryCast(_mainView, ColumnView)
            If v IsNot Nothing Then v.Rebuild()
            If v IsNot Nothing AndAlso FindForm() IsNot Nothing Then v.WatchNavigators(FindForm())
            UpdateFooter(Me, EventArgs.Empty)
        End Sub

        Public Sub ForceInitialize()
            Bind()
        End Sub

        Public Sub RefreshDataSource()
            Bind()
        End Sub

        Public Sub BeginUpdate()
            If _mainView IsNot Nothing Then _mainView.BeginUpdate()
        End Sub

        Public Sub EndUpdate()
            If _mainView IsNot Nothing Then _mainView.EndUpdate()
        End Sub

        Public Function GetViewAt(pt As Point) As BaseView
            Return _mainView
        End Function

        Friend ReadOnly Property InnerGrid As DataGridView
            Get
                Return _dgv
            End Get
        End Property

        Public Sub AddToDocument(doc As DevExpress.XtraPrinting.PlainDocument) Implements DevExpress.XtraPrinting.IPlainPrintable.AddToDocument
            Dim v = MainColumnView()
            If v IsNot Nothing Then v.AddToDocument(doc)
        End Sub

        Public Sub ExportToXlsx(filePath As String, Optional options As Object = Nothing)
            MainColumnView().ExportToXlsx(filePath)
        End Sub

        Public Sub ExportToXls(filePath As String, Optional options As Object = Nothing)
            MainColumnView().ExportToXls(filePath)
        End Sub

        Public Sub ExportToPdf(filePath As String, Optional options As Object = Nothing)
            MainColumnView().ExportToPdf(filePath)
        End Sub

        Public Sub ExportToCsv(filePath As String, Optional options As Object = Nothing)
            MainColumnView().ExportToCsv(filePath)
        End Sub

        Public Sub ExportToText(filePath As String, Optional options As Object = Nothing)
            MainColumnView().ExportToText(filePath)
        End Sub

        Public Sub ExportToHtml(filePath As String, Optional options As Object = Nothing)
            MainColumnView().ExportToHtml(filePath)
        End Sub

        Public Sub ShowPrintPreview()
            Dim doc As New DevExpress.XtraPrinting.PlainDocument()
            AddToDocument(doc)
            doc.ShowPreview()
        End Sub

        Public Sub ShowRibbonPrintPreview()
            ShowPrintPreview()
        End Sub
    End Class

    ''' <summary>
    ''' The grid inside: a key pressed with Ctrl opens no cell editor (under Mono a Ctrl+letter did, and the editor kept
    ''' the key), nor do its char and key-ups, also those that come after Ctrl was let go (Mono's grid opened the editor on
    ''' the V's key-up of a Ctrl+V, and the next Ctrl+V went into it), so the grid's key handlers see every Ctrl+V with no
    ''' editor open, as under DevExpress.
    ''' </summary>
    Friend Class InnerGrid
        Inherits DataGridView
        Private _conCtrl As Boolean
        Protected Overrides Function ProcessKeyEventArgs(ByRef m As Message) As Boolean
            If m.Msg = &H100 Then _conCtrl = (ModifierKeys And Keys.Control) = Keys.Control
            If EditingControl Is Nothing AndAlso (_conCtrl OrElse (ModifierKeys And Keys.Control) = Keys.Control) Then
                If m.Msg = &H100 Then OnKeyDown(New KeyEventArgs(CType(m.WParam.ToInt32(), Keys) Or ModifierKeys))
                Return True
            End If
            Return MyBase.ProcessKeyEventArgs(m)
        End Function

        ' Esc closes the cell's editor and the grid keeps the keyboard, as under DevExpress (Mono's CancelEdit hides the editor
        ' that had the focus and focuses nothing, so Ctrl+V after Esc reached no control). Enter ends the edit as a move does:
        ' the editor's text is parsed first (see ParseEditedText).
        Protected Overrides Function ProcessDataGridViewKey(e As KeyEventArgs) As Boolean
            Dim editando = IsCurrentCellInEditMode
            If e.KeyCode = Keys.Enter Then ParseEditedText()
            Dim r = MyBase.ProcessDataGridViewKey(e)
            If editando AndAlso e.KeyCode = Keys.Escape Then Focus()
            Return r
        End Function

        ' Mono's grid raises no RowValidating: as under .NET, the row left for another is validated (and written) first, and
        ' stays current if refused, before the binding source would end its edit (an unhandled error for a row it refuses).
        ' A value typed that the cell can't take keeps the cell current with its error, as under .NET (Mono would end the
        ' row's edit instead).
        ' The current cell dropped because its rows go (a reload) closes its editor first, as under DevExpress: a value it can't
        ' take kept it current without its row, and the next click failed (ArgumentOutOfRangeException in OnCellLeave).
        Protected Overrides Function SetCurrentCellAddressCore(columnIndex As Integer, rowIndex As Integer, setAnchorCellAddress As Boolean, validateCurrentCell As Boolean, throughMouseClick As Boolean) As Boolean
            If rowIndex < 0 AndAlso IsCurrentCellInEditMode Then CancelEdit()
            If IsCurrentCellInEditMode Then
                ParseEditedText()
                Try
                    CurrentCell.ParseFormattedValue(CurrentCell.EditedFormattedValue, CurrentCell.InheritedStyle, Nothing, Nothing)
                Catch ex As Exception
                    OnDataError(False, New DataGridViewDataErrorEventArgs(ex, CurrentCell.ColumnIndex, CurrentCell.RowIndex, DataGridViewDataErrorContexts.Parsing Or DataGridViewDataErrorContexts.CurrentCellChange))
                    Return False
                End Try
            End If
            If CurrentCell IsNot Nothing AndAlso rowIndex >= 0 AndAlso rowIndex <> CurrentCellAddress.Y Then
                If IsCurrentCellInEditMode AndAlso Not EndEdit() Then Return False
                Dim e As New DataGridViewCellCancelEventArgs(CurrentCellAddress.X, CurrentCellAddress.Y)
                OnRowValidating(e)
                If e.Cancel Then Return False
            End If
            Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick AndAlso Not _rightClick)
        End Function

        ' A right click focuses its cell but starts no edit, as under DevExpress (Mono's grid edits a cell clicked again).
        Private _rightClick As Boolean
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            _rightClick = e.Button = MouseButtons.Right
            ParseEditedText() ' Mono's click ends the edit before it moves
            MyBase.OnMouseDown(e)
            _rightClick = False
        End Sub

        ' The focus leaving the grid posts the editor's value, as under DevExpress (Mono's OnLeave ends the edit unparsed).
        Protected Overrides Sub OnLeave(e As EventArgs)
            ParseEditedText()
            MyBase.OnLeave(e)
        End Sub

        ' Mono parses the text typed in a cell without raising CellParsing: the grid's own parsing (a name typed in a look-up
        ' column becomes its value) is applied to the editor's text before the cell's value is written.
        Friend Sub ParseEditedText()
            If Not IsCurrentCellInEditMode OrElse EditingControl Is Nothing Then Return
            Dim p As New DataGridViewCellParsingEventArgs(CurrentCell.RowIndex, CurrentCell.ColumnIndex, CurrentCell.EditedFormattedValue, CurrentCell.ValueType, CurrentCell.InheritedStyle)
            OnCellParsing(p)
            If p.ParsingApplied Then EditingControl.Text = Convert.ToString(p.Value)
        End Sub

        ' A right click on a column header opens the header's menu only (Mono's grid sorts on any button).
        Protected Overrides Sub OnColumnHeaderMouseClick(e As DataGridViewCellMouseEventArgs)
            If e.Button <> MouseButtons.Right Then MyBase.OnColumnHeaderMouseClick(e)
        End Sub
    End Class

    ''' <summary>A cell of a column whose text editor has a numeric mask: the text typed is read as the mask reads it.</summary>
    Friend Class MaskedTextCell
        Inherits DataGridViewTextBoxCell
        Public Overrides Function ParseFormattedValue(formattedValue As Object, cellStyle As DataGridViewCellStyle, formattedValueTypeConverter As TypeConverter, valueTypeConverter As TypeConverter) As Object
            Dim ri = TryCast(TryCast(OwningColumn?.Tag, DevExpress.XtraGrid.Columns.GridColumn)?.ColumnEdit, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit)
            Dim v = If(ri Is Nothing, Nothing, ri.Mask.ParsePercent(Convert.ToString(formattedValue)))
            If v IsNot Nothing Then Return v
            Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
        End Function
    End Class

    Public Class GridControlNavigator
        Public Property Margin As Padding
        Public Property Buttons As Object
    End Class

    Public Class GridLevelNode
        Public Property RelationName As String = ""
        Public Property LevelTemplate As BaseView
        Public ReadOnly Property Nodes As New ItemCollection(Of GridLevelNode)
    End Class

    ''' <summary>A summary (sum, count, average ...) of a column.</summary>
    Public Class GridSummaryItem
        Public Sub New()
        End Sub

        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.DisplayFormat = displayFormat
        End Sub

        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String, tag As Object)
            Me.New(summaryType, fieldName, displayFormat)
            Me.Tag = tag
        End Sub

        Public Property SummaryType As SummaryItemType
        Public Property FieldName As String = ""
        Public Property DisplayFormat As String = ""
        Public Property Tag As Object
        Public Property ShowInGroupColumnFooter As Columns.GridColumn
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As SummaryItemType)
            Me.SummaryType = summaryType
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String, tag As Object)
            MyBase.New(summaryType, fieldName, displayFormat, tag)
        End Sub
    End Class

    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem
        Public Sub New()
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, showInColumn As Columns.GridColumn, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
            ShowInGroupColumnFooter = showInColumn
        End Sub
        Public Sub New(summaryType As SummaryItemType, fieldName As String, showInColumn As Columns.GridColumn, displayFormat As String, tag As Object)
            Me.New(summaryType, fieldName, showInColumn, displayFormat)
            Me.Tag = tag
        End Sub
    End Class

End Namespace
