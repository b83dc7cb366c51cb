' Plain stand-in for DevExpress (XtraSpreadsheet): not the vendor's product.
' A spreadsheet control: a grid over the first worksheet of its workbook. Edits go into the
' workbook cells (locked cells of a protected sheet refuse them) and raise CellValueChanged.
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Spreadsheet

Namespace DevExpress.XtraSpreadsheet

    Public Enum DocumentCapability
        [Default]
        Disabled
        Enabled
        Hidden
    End Enum

    Public Class WorksheetBehaviorOptions
        Public Property Insert As DocumentCapability
        Public Property Delete As DocumentCapability
        Public Property Rename As DocumentCapability
        Public Property Hide As DocumentCapability
        Public Property Unhide As DocumentCapability
    End Class

    Public Class SpreadsheetBehaviorOptions
        Public ReadOnly Property Worksheet As New WorksheetBehaviorOptions()
        Public Property Save As DocumentCapability
        Public Property Open As DocumentCapability
        Public Property CreateNew As DocumentCapability
    End Class

    Public Class SpreadsheetControlOptions
        Public ReadOnly Property Behavior As New SpreadsheetBehaviorOptions()
    End Class

    Public Class SpreadsheetCellEventArgs
        Inherits EventArgs
        Public Sub New(sheet As Worksheet, rowIndex As Integer, columnIndex As Integer, oldValue As CellValue, value As CellValue)
            Me.Worksheet = sheet
            Me.RowIndex = rowIndex
            Me.ColumnIndex = columnIndex
            Me.OldValue = oldValue
            Me.Value = value
        End Sub
        Public ReadOnly Property Worksheet As Worksheet
        Public ReadOnly Property RowIndex As Integer
        Public ReadOnly Property ColumnIndex As Integer
        Public ReadOnly Property OldValue As CellValue
        Public ReadOnly Property Value As CellValue
        Public ReadOnly Property Cell As Cell
            Get
                Return Worksheet.Cells(RowIndex, ColumnIndex)
            End Get
        End Property
    End Class

    Public Delegate Sub CellEventHandler(sender As Object, e As SpreadsheetCellEventArgs)

    Public Class SpreadsheetControl
        Inherits UserControl

        Private ReadOnly _grid As New DataGridView() With {.Dock = DockStyle.Fill, .VirtualMode = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .RowHeadersWidth = 50}
        Private WithEvents _book As New Workbook()

        Public Sub New()
            Controls.Add(_grid)
            AddHandler _grid.CellValueNeeded, AddressOf Grid_CellValueNeeded
            AddHandler _grid.CellValuePushed, AddressOf Grid_CellValuePushed
            AddHandler _grid.CellBeginEdit, AddressOf Grid_CellBeginEdit
            AddHandler _grid.CellFormatting, AddressOf Grid_CellFormatting
            RefreshGrid()
        End Sub

        Public ReadOnly Property Document As IWorkbook
            Get
                Return _book
            End Get
        End Property
        ''' <summary>
        ''' This is always the first worksheet, unlike the library, whose active worksheet follows
        ''' the sheet the user selects; the grid here never shows any other sheet.
        ''' </summary>
        Public ReadOnly Property ActiveWorksheet As Worksheet
            Get
                Return _book.Worksheets(0)
            End Get
        End Property
        ''' <summary>
        ''' Options and MenuManager are only stored and nothing in this stub reads them, so the
        ''' behavior settings enable or disable nothing; only ReadOnly and sheet protection block
        ''' edits.
        ''' </summary>
        Public ReadOnly Property Options As New SpreadsheetControlOptions()
        Public Property MenuManager As Object
        Public Property [ReadOnly] As Boolean

        Public Event CellValueChanged As CellEventHandler

        Public Sub BeginUpdate()
            _book.BeginUpdate()
        End Sub
        Public Sub EndUpdate()
            _book.EndUpdate()
        End Sub
        Public Sub LoadDocument(fileName As String)
            _book.LoadDocument(fileName)
        End Sub
        Public Sub SaveDocument(fileName As String)
            _book.SaveDocument(fileName)
        End Sub
        Public Sub CreateNewDocument()
            _book.CreateNewDocument()
        End Sub

        Private Sub Book_Changed(sender As Object, e As EventArgs) Handles _book.Changed
            RefreshGrid()
        End Sub

        Private Sub Book_Scrolled(sheet As Worksheet, row As Integer, column As Integer) Handles _book.Scrolled
            Try
                If row >= 0 AndAlso row < _grid.RowCount Then _grid.FirstDisplayedScrollingRowIndex = row
                If column >= 0 AndAlso column < _grid.ColumnCount Then _grid.FirstDisplayedScrollingColumnIndex = column
            Catch
            End Try
        End Sub

        ''' <summary>Sizes the grid to the used part of the sheet plus a margin.</summary>
        Private Sub RefreshGrid()
            Dim s = ActiveWorksheet
            Dim rows As Integer = Math.Max(s.Rows.LastUsedIndex + 1, 0) + 20
            Dim cols As Integer = Math.Max(s.Columns.LastUsedIndex + 1, 0) + 5
            If _grid.ColumnCount <> cols Then
                _grid.ColumnCount = cols
                For i As Integer = 0 To cols - 1
                    _grid.Columns(i).HeaderText = ColumnName(i)
                    _grid.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                Next
            End If
            If _grid.RowCount <> rows Then _grid.RowCount = rows
            For i As Integer = 0 To rows - 1
                _grid.Rows(i).HeaderCell.Value = (i + 1).ToString()
            Next
            _grid.Invalidate()
        End Sub

        Private Shared Function ColumnName(i As Integer) As String
            Dim s As String = ""
            i += 1
            While i > 0
                Dim m As Integer = (i - 1) Mod 26
                s = ChrW(65 + m) & s
                i = (i - m) \ 26
            End While
            Return s
        End Function

        Private Sub Grid_CellValueNeeded(sender As Object, e As DataGridViewCellValueEventArgs)
            e.Value = ActiveWorksheet.Cells(e.RowIndex, e.ColumnIndex).DisplayText
        End Sub

        Private Sub Grid_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim c = ActiveWorksheet.Cells(e.RowIndex, e.ColumnIndex)
            Dim bc As Color = c.Fill.BackgroundColor
            If bc <> Color.Empty AndAlso bc.A > 0 Then e.CellStyle.BackColor = bc
            If c.Font.Bold Then e.CellStyle.Font = New Font(_grid.Font, FontStyle.Bold)
        End Sub

        Private Sub Grid_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs)
            Dim s = ActiveWorksheet
            If [ReadOnly] OrElse (s.IsProtected AndAlso s.Cells(e.RowIndex, e.ColumnIndex).Protection.Locked) Then e.Cancel = True
        End Sub

        Private Sub Grid_CellValuePushed(sender As Object, e As DataGridViewCellValueEventArgs)
            Dim s = ActiveWorksheet
            Dim c = s.Cells(e.RowIndex, e.ColumnIndex)
            Dim old As CellValue = c.Value
            Dim text As String = If(e.Value Is Nothing, "", e.Value.ToString())
            Dim d As Double
            ' Typed text becomes a number or plain text only, so an entry starting with "=" is
            ' stored as text, unlike the library, which turns it into a formula.
            If Double.TryParse(text, d) Then c.Value = d Else c.Value = text
            RaiseEvent CellValueChanged(Me, New SpreadsheetCellEventArgs(s, e.RowIndex, e.ColumnIndex, old, c.Value))
        End Sub
    End Class

    ''' <summary>Shows and edits the text of the current cell of its spreadsheet control.</summary>
    Public Class SpreadsheetFormulaBar
        Inherits UserControl
        Private ReadOnly _box As New TextBox() With {.Dock = DockStyle.Fill}
        Public Sub New()
            Controls.Add(_box)
        End Sub
        ''' <summary>
        ''' The text box is never linked to this control here, so it neither shows nor writes the
        ''' current cell, unlike the library's formula bar.
        ''' </summary>
        Public Property SpreadsheetControl As SpreadsheetControl
        Public Property MenuManager As Object
    End Class

End Namespace
