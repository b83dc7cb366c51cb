' Plain stand-in for DevExpress (DevExpress.XtraPivotGrid): the pivot grid, shown as a Windows Forms DataGridView of summed cells; not the vendor's product.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraPivotGrid.Data

Namespace DevExpress.XtraPivotGrid

    ''' <summary>Shows its data-area fields summarized by its row-area and column-area fields.</summary>
    Partial Public Class PivotGridControl
        Inherits DevExpress.XtraEditors.Container.EditorContainer
        Implements ISupportInitialize, DevExpress.XtraPrinting.IPlainPrintable

        Private ReadOnly _dgv As DataGridView
        Private ReadOnly _fields As PivotGridFieldCollection
        Private ReadOnly _engine As New PivotEngine()
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _updating As Integer
        Private _cols As New List(Of Tuple(Of Integer, PivotGridField))   ' grid column -> (column key index, data field)
        Private ReadOnly _raw As New List(Of Object())   ' shown rows with the cells' values and texts, for exports

        Public Sub New()
            _fields = New PivotGridFieldCollection(Me)
            _dgv = New DataGridView() With {
                .Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
                .RowHeadersVisible = False, .SelectionMode = DataGridViewSelectionMode.CellSelect,
                .BackgroundColor = SystemColors.Window}
            Controls.Add(_dgv)
            AddHandler _dgv.CellFormatting, AddressOf Dgv_CellFormatting
            AddHandler _dgv.MouseUp, AddressOf Dgv_MouseUp
        End Sub

        Public ReadOnly Property Fields As PivotGridFieldCollection
            Get
                Return _fields
            End Get
        End Property

        Public ReadOnly Property Groups As New DevExpress.Data.ItemCollection(Of PivotGridGroup)
        Public ReadOnly Property FormatRules As New DevExpress.Data.ItemCollection(Of PivotGridFormatRule)
        Public ReadOnly Property FormatConditions As New DevExpress.Data.ItemCollection(Of PivotGridStyleFormatCondition)
        Public Property MenuManager As Object
        ''' <summary>
        ''' Always False in this stub, which computes synchronously. In DevExpress it is True while
        ''' an asynchronous operation runs.
        ''' </summary>
        Public ReadOnly Property IsAsyncInProgress As Boolean
        Public ReadOnly Property IsPrintingAvailable As Boolean = True

        Public Event CustomSummary As EventHandler(Of PivotGridCustomSummaryEventArgs)
        Public Event CustomCellValue As EventHandler(Of PivotCellValueEventArgs)
        Public Event CustomDrawCell As EventHandler(Of PivotCustomDrawCellEventArgs)
        Public Event FieldValueDisplayText As EventHandler(Of PivotFieldDisplayTextEventArgs)
        Public Event PopupMenuShowing As EventHandler(Of PopupMenuShowingEventArgs)

        Private _watched As System.ComponentModel.IBindingList
        Private _pending As Boolean

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                If _watched IsNot Nothing Then RemoveHandler _watched.ListChanged, AddressOf Source_ListChanged
                _watched = If(TryCast(value, System.ComponentModel.IBindingList), TryCast(DataView(), System.ComponentModel.IBindingList))
                If _watched IsNot Nothing Then AddHandler _watched.ListChanged, AddressOf Source_ListChanged
                ScheduleRefresh()
            End Set
        End Property

        Private Sub Source_ListChanged(sender As Object, e As ListChangedEventArgs)
            ScheduleRefresh()
        End Sub

        ''' <summary>Recomputes once the current changes (fields, data) are done.</summary>
        Friend Sub ScheduleRefresh()
            If _updating > 0 OrElse _pending Then Return
            If Not IsHandleCreated Then Return
            _pending = True
            BeginInvoke(New MethodInvoker(Sub()
                                              _pending = False
                                              RefreshData()
                                          End Sub))
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            RefreshData()
        End Sub

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = If(value, "")
                RefreshData()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _updating += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            EndUpdate()
        End Sub

        Public Sub BeginUpdate()
            _updating += 1
        End Sub

        Public Sub EndUpdate()
            If _updating > 0 Then _updating -= 1
            If _updating = 0 AndAlso IsHandleCreated Then RefreshData()
        End Sub

        Public Sub RetrieveFields()
            Dim v = DataView()
            If v Is Nothing Then Return
            _fields.Clear()
            For Each c As DataColumn In v.Table.Columns
                Dim f As New PivotGridField(c.ColumnName, If(IsNumericType(c.DataType), PivotArea.DataArea, PivotArea.RowArea)) With {.Caption = c.Caption, .Name = "field" & c.ColumnName}
                _fields.Add(f)
            Next
            RefreshData()
        End Sub

        Private Shared Function IsNumericType(t As Type) As Boolean
            Return t Is GetType(Decimal) OrElse t Is GetType(Double) OrElse t Is GetType(Single) OrElse t Is GetType(Integer) OrElse t Is GetType(Long) OrElse t Is GetType(Short)
        End Function

        Private Function DataView() As DataView
            Return DevExpress.XtraPrinting.PlainDocument.ToDataView(_dataSource, _dataMember)
        End Function

        Public Sub BestFit()
            If _pending OrElse _engine.Cells.Count = 0 Then RefreshData()
            _dgv.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        End Sub

        ''' <summary>
        ''' The field argument is ignored and every column is fitted. In DevExpress this overload
        ''' fits only the given field.
        ''' </summary>
        Public Sub BestFit(field As PivotGridField)
            BestFit()
        End Sub

        Public Sub RefreshData()
            If _updating > 0 Then Return
            _engine.Compute(DataView(), _fields, AddressOf OnCustomSummary)
            Fill()
        End Sub

        Public Sub ReloadData()
            RefreshData()
        End Sub

        Private Function OnCustomSummary(field As PivotGridField, rows As List(Of DataRowView), ri As Integer, ci As Integer) As Object
            Dim e As New PivotGridCustomSummaryEventArgs(field, rows)
            RaiseEvent CustomSummary(Me, e)
            Return e.CustomValue
        End Function

        Private Function KeyText(fields As List(Of PivotGridField), key() As Object) As String()
            Dim r(key.Length - 1) As String
            For i = 0 To key.Length - 1
                Dim f = fields(i)
                Dim txt = f.ValueFormat.GetDisplayText(key(i))
                Dim e As New PivotFieldDisplayTextEventArgs(f, key(i), txt)
                RaiseEvent FieldValueDisplayText(Me, e)
                r(i) = e.DisplayText
            Next
            Return r
        End Function

        ''' <summary>Fills the Windows Forms grid: one row per row key and a grand-total row, one column per column key and data field.</summary>
        Private Sub Fill()
            _dgv.SuspendLayout()
            _dgv.Rows.Clear()
            _dgv.Columns.Clear()
            _cols.Clear()
            _raw.Clear()
            Dim e = _engine
            For Each f In e.RowFields
                _dgv.Columns.Add("r" & _dgv.Columns.Count, f.GetCaption())
            Next
            If e.RowFields.Count = 0 Then _dgv.Columns.Add("r0", "")
            Dim colKeyCount = e.ColumnKeys.Count
            Dim showColTotals = e.ColumnFields.Count > 0
            For ci = 0 To colKeyCount - 1 + If(showColTotals, 1, 0)
                For Each df In e.DataFields
                    Dim head As String
                    If ci < colKeyCount AndAlso e.ColumnFields.Count > 0 Then
                        head = String.Join(" | ", KeyText(e.ColumnFields, e.ColumnKeys(ci))) & If(e.DataFields.Count > 1, " | " & df.GetCaption(), "")
                    ElseIf ci >= colKeyCount Then
                        head = "Total " & df.GetCaption()
                    Else
                        head = df.GetCaption()
                    End If
                    Dim c = _dgv.Columns(_dgv.Columns.Add("c" & _dgv.Columns.Count, head))
                    c.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    _cols.Add(Tuple.Create(If(ci < colKeyCount AndAlso showColTotals, ci, If(showColTotals, colKeyCount, If(colKeyCount > 0, 0, colKeyCount))), df))
                Next
            Next
            Dim nRowFields = Math.Max(1, e.RowFields.Count)
            For ri = 0 To e.RowKeys.Count
                Dim vals As New List(Of Object)
                If ri < e.RowKeys.Count Then
                    If e.RowFields.Count = 0 Then vals.Add("") Else vals.AddRange(KeyText(e.RowFields, e.RowKeys(ri)))
                Else
                    If e.RowFields.Count = 0 AndAlso e.RowKeys.Count <= 1 Then Exit For
                    ' The grand-total row always gets this fixed text here. DevExpress takes a
                    ' localizable caption for it instead, which is "Grand Total" in English.
                    vals.Add("Total general")
                    For i = 2 To nRowFields : vals.Add("") : Next
                End If
                Dim raw As New List(Of Object)(vals)
                For Each t In _cols
                    vals.Add(CellText(ri, t.Item1, t.Item2))
                    raw.Add(New DevExpress.XtraPrinting.PlainCell With {.Value = CellValueOf(ri, t.Item1, t.Item2), .Text = CStr(vals.Last())})
                Next
                _raw.Add(raw.ToArray())
                Dim idx = _dgv.Rows.Add(vals.ToArray())
                If ri = e.RowKeys.Count Then _dgv.Rows(idx).DefaultCellStyle.Font = New Font(_dgv.Font, FontStyle.Bold)
            Next
            _dgv.ResumeLayout()
        End Sub

        Private Function CellValueOf(ri As Integer, ci As Integer, f As PivotGridField) As Object
            Dim cell = _engine.GetCell(ri, If(_engine.ColumnFields.Count = 0, 0, ci))
            If _engine.ColumnFields.Count = 0 AndAlso _engine.RowFields.Count = 0 Then cell = _engine.GetCell(0, 0)
            If _engine.ColumnFields.Count = 0 Then cell = If(_engine.GetCell(ri, _engine.ColumnKeys.Count), cell)
            Dim v As Object = Nothing
            If cell IsNot Nothing Then cell.Values.TryGetValue(f, v)
            Dim ev As New PivotCellValueEventArgs(f, v, ci, ri)
            RaiseEvent CustomCellValue(Me, ev)
            Return ev.Value
        End Function

        Private Function CellText(ri As Integer, ci As Integer, f As PivotGridField) As String
            Dim v = CellValueOf(ri, ci, f)
            Dim fmt = f.CellFormat
            If ri >= _engine.RowKeys.Count AndAlso f.GrandTotalCellFormat.FormatType <> FormatType.None Then fmt = f.GrandTotalCellFormat
            If fmt.FormatType = FormatType.None Then
                If v Is Nothing OrElse v Is DBNull.Value Then Return ""
                If TypeOf v Is Decimal OrElse TypeOf v Is Double OrElse TypeOf v Is Single Then Return Convert.ToDecimal(v).ToString("#,##0.##")
                Return v.ToString()
            End If
            Return fmt.GetDisplayText(v)
        End Function

        ''' <summary>The value of a data field in a shown cell (row and column indexes of the data cells).</summary>
        Public Function GetCellValue(columnIndex As Integer, rowIndex As Integer) As Object
            If _engine.Cells.Count = 0 Then RefreshData()
            If columnIndex < 0 OrElse columnIndex >= _cols.Count Then Return Nothing
            Dim t = _cols(columnIndex)
            Return CellValueOf(rowIndex, t.Item1, t.Item2)
        End Function

        Public Function GetFieldValue(field As PivotGridField, lastLevelIndex As Integer) As Object
            Dim i = _engine.RowFields.IndexOf(field)
            If i >= 0 AndAlso lastLevelIndex >= 0 AndAlso lastLevelIndex < _engine.RowKeys.Count Then Return _engine.RowKeys(lastLevelIndex)(i)
            i = _engine.ColumnFields.IndexOf(field)
            If i >= 0 AndAlso lastLevelIndex >= 0 AndAlso lastLevelIndex < _engine.ColumnKeys.Count Then Return _engine.ColumnKeys(lastLevelIndex)(i)
            Return Nothing
        End Function

        Public ReadOnly Property RowCount As Integer
            Get
                Return _engine.RowKeys.Count
            End Get
        End Property

        ''' <summary>
        ''' customColumns is ignored here, so the drill-down holds the cell's whole source rows, cut
        ''' to maxRowCount when that is positive. DevExpress limits the drill-down columns to the
        ''' names given.
        ''' </summary>
        Public Function CreateDrillDownDataSource(columnIndex As Integer, rowIndex As Integer, Optional maxRowCount As Integer = -1, Optional customColumns As List(Of String) = Nothing) As PivotDrillDownDataSource
            Dim ci = If(columnIndex >= 0 AndAlso columnIndex < _cols.Count, _cols(columnIndex).Item1, _engine.ColumnKeys.Count)
            Dim cell = _engine.GetCell(rowIndex, If(_engine.ColumnFields.Count = 0, _engine.ColumnKeys.Count, ci))
            If cell Is Nothing Then cell = _engine.GetCell(rowIndex, 0)
            Dim rows = If(cell Is Nothing, New List(Of DataRowView), cell.Rows)
            If maxRowCount > 0 Then rows = rows.Take(maxRowCount).ToList()
            Return New PivotDrillDownDataSource(rows)
        End Function

        Public Function CreateDrillDownDataSource() As PivotDrillDownDataSource
            Dim v = DataView()
            Return New PivotDrillDownDataSource(If(v Is Nothing, New List(Of DataRowView), v.Cast(Of DataRowView)))
        End Function

        Private Sub Dgv_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex < 0 Then Return
            Dim firstData = Math.Max(1, _engine.RowFields.Count)
            If e.ColumnIndex < firstData Then Return
            Dim ev As New PivotCustomDrawCellEventArgs(e.ColumnIndex - firstData, e.RowIndex, _cols(e.ColumnIndex - firstData).Item2, e.Value)
            RaiseEvent CustomDrawCell(Me, ev)
            ' Handled is never read, and only ForeColor and a fully opaque BackColor are taken
            ' from Appearance. In DevExpress, setting Handled suppresses the cell's default
            ' painting.
            Dim a = ev.Appearance
            If Not a.BackColor.IsEmpty AndAlso a.BackColor.A = 255 Then e.CellStyle.BackColor = a.BackColor
            If Not a.ForeColor.IsEmpty Then e.CellStyle.ForeColor = a.ForeColor
        End Sub

        Private Sub Dgv_MouseUp(sender As Object, e As MouseEventArgs)
            If e.Button <> MouseButtons.Right Then Return
            Dim hi = CalcHitInfo(e.Location)
            Dim mt = If(hi.HitTest = PivotGridHitTest.Cell, PivotGridMenuType.Cell, If(hi.HitTest = PivotGridHitTest.Value, PivotGridMenuType.FieldValue, PivotGridMenuType.Header))
            Dim args As New PopupMenuShowingEventArgs(mt, hi, hi.Field)
            RaiseEvent PopupMenuShowing(Me, args)
            ' The menu starts empty in this stub, so nothing shows unless a handler adds items.
            ' DevExpress fills the menu with its own default items before raising the event.
            If args.Allow AndAlso args.Menu.Items.Count > 0 Then args.Menu.ShowPopup(_dgv, e.Location)
        End Sub

        Public Function CalcHitInfo(pt As Point) As PivotGridHitInfo
            Dim hi As New PivotGridHitInfo()
            Dim t = _dgv.HitTest(pt.X, pt.Y)
            Dim firstData = Math.Max(1, _engine.RowFields.Count)
            If t.Type = DataGridViewHitTestType.Cell Then
                If t.ColumnIndex >= firstData Then
                    hi.HitTest = PivotGridHitTest.Cell
                    hi.CellInfo = New PivotCellEventArgs(t.ColumnIndex - firstData, t.RowIndex, _cols(t.ColumnIndex - firstData).Item2, Me)
                Else
                    hi.HitTest = PivotGridHitTest.Value
                    Dim f = If(t.ColumnIndex < _engine.RowFields.Count, _engine.RowFields(t.ColumnIndex), Nothing)
                    hi.Field = f
                    hi.ValueInfo = New PivotFieldValueEventArgs(f, If(f Is Nothing, Nothing, GetFieldValue(f, t.RowIndex)), t.RowIndex, Me)
                End If
            ElseIf t.Type = DataGridViewHitTestType.ColumnHeader Then
                hi.HitTest = PivotGridHitTest.HeadersArea
                If t.ColumnIndex < _engine.RowFields.Count Then hi.Field = _engine.RowFields(t.ColumnIndex) Else If t.ColumnIndex >= firstData Then hi.Field = _cols(t.ColumnIndex - firstData).Item2
            End If
            Return hi
        End Function

        Public Sub AddToDocument(doc As DevExpress.XtraPrinting.PlainDocument) Implements DevExpress.XtraPrinting.IPlainPrintable.AddToDocument
            If _engine.Cells.Count = 0 OrElse _pending Then RefreshData()
            Dim t = doc.AddTable(_dgv.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText))
            t.RowHeaders = Math.Max(1, _engine.RowFields.Count)
            t.Rows.AddRange(_raw)
        End Sub

        Private Function ToDocument() As DevExpress.XtraPrinting.PlainDocument
            RefreshData()
            Dim doc As New DevExpress.XtraPrinting.PlainDocument()
            AddToDocument(doc)
            Return doc
        End Function

        ''' <summary>
        ''' options is ignored, as in every export of this stub. DevExpress applies the export
        ''' options it is given.
        ''' </summary>
        Public Sub ExportToXlsx(filePath As String, Optional options As Object = Nothing)
            ToDocument().WriteXlsx(filePath)
        End Sub

        ''' <summary>
        ''' Writes the XLSX format, even to an .xls path. DevExpress writes the older binary XLS
        ''' format here.
        ''' </summary>
        Public Sub ExportToXls(filePath As String, Optional options As Object = Nothing)
            ToDocument().WriteXlsx(filePath)
        End Sub

        Public Sub ExportToPdf(filePath As String, Optional options As Object = Nothing)
            ToDocument().WritePdf(filePath)
        End Sub

        Public Sub ExportToCsv(filePath As String, Optional options As Object = Nothing)
            Using s As New IO.FileStream(filePath, IO.FileMode.Create)
                ToDocument().WriteText(s, ";")
            End Using
        End Sub

        Public Sub ExportToText(filePath As String, Optional options As Object = Nothing)
            Using s As New IO.FileStream(filePath, IO.FileMode.Create)
                ToDocument().WriteText(s, vbTab)
            End Using
        End Sub

        Public Sub ShowPrintPreview()
            ToDocument().ShowPreview()
        End Sub

        Public Sub ShowRibbonPrintPreview()
            ' Shows the same preview as ShowPrintPreview. DevExpress opens a ribbon-style preview
            ' form here.
            ShowPrintPreview()
        End Sub

        ''' <summary>
        ''' Shows a preview instead of printing. In DevExpress, Print sends the control to the
        ''' default printer.
        ''' </summary>
        Public Sub Print()
            ShowPrintPreview()
        End Sub
    End Class

    Public Enum PivotGridHitTest
        None = 0
        Cell = 1
        Value = 2
        HeadersArea = 3
    End Enum

    Public Enum PivotGridMenuType
        Header = 0
        HeaderArea = 1
        FieldValue = 2
        Cell = 3
    End Enum

    Public Class PivotCellEventArgs
        Inherits EventArgs
        Private ReadOnly _owner As PivotGridControl
        Public Sub New(columnIndex As Integer, rowIndex As Integer, dataField As PivotGridField, owner As PivotGridControl)
            Me.ColumnIndex = columnIndex
            Me.RowIndex = rowIndex
            Me.DataField = dataField
            _owner = owner
        End Sub
        Public ReadOnly Property ColumnIndex As Integer
        Public ReadOnly Property RowIndex As Integer
        Public ReadOnly Property DataField As PivotGridField
        Public ReadOnly Property Value As Object
            Get
                Return _owner.GetCellValue(ColumnIndex, RowIndex)
            End Get
        End Property
        Public Function GetFieldValue(field As PivotGridField) As Object
            Return _owner.GetFieldValue(field, RowIndex)
        End Function
        Public Function CreateDrillDownDataSource() As PivotDrillDownDataSource
            Return _owner.CreateDrillDownDataSource(ColumnIndex, RowIndex)
        End Function
    End Class

    Public Class PivotFieldValueEventArgs
        Inherits EventArgs
        Private ReadOnly _owner As PivotGridControl
        Public Sub New(field As PivotGridField, value As Object, index As Integer, owner As PivotGridControl)
            Me.Field = field
            Me.Value = value
            Me.MinIndex = index
            _owner = owner
        End Sub
        Public ReadOnly Property Field As PivotGridField
        Public ReadOnly Property Value As Object
        Public ReadOnly Property MinIndex As Integer
        Public Function CreateDrillDownDataSource(maxRowCount As Integer, customColumns As List(Of String)) As PivotDrillDownDataSource
            Return _owner.CreateDrillDownDataSource(-1, MinIndex, maxRowCount, customColumns)
        End Function
        Public Function CreateDrillDownDataSource() As PivotDrillDownDataSource
            Return _owner.CreateDrillDownDataSource(-1, MinIndex)
        End Function
    End Class

    Public Class PivotGridHitInfo
        Public Property HitTest As PivotGridHitTest
        Public Property Field As PivotGridField
        Public Property CellInfo As PivotCellEventArgs
        Public Property ValueInfo As PivotFieldValueEventArgs
    End Class

    Public Class PivotGridCustomSummaryEventArgs
        Inherits EventArgs
        Private ReadOnly _rows As List(Of DataRowView)
        Public Sub New(dataField As PivotGridField, rows As List(Of DataRowView))
            Me.DataField = dataField
            _rows = rows
        End Sub
        Public ReadOnly Property DataField As PivotGridField
        Public ReadOnly Property FieldName As String
            Get
                Return DataField.DataColumnName
            End Get
        End Property
        Public Property CustomValue As Object
        Public Function CreateDrillDownDataSource() As PivotDrillDownDataSource
            Return New PivotDrillDownDataSource(_rows)
        End Function
    End Class

    Public Class PivotCellValueEventArgs
        Inherits EventArgs
        Public Sub New(dataField As PivotGridField, value As Object, columnIndex As Integer, rowIndex As Integer)
            Me.DataField = dataField
            Me.Value = value
            Me.ColumnIndex = columnIndex
            Me.RowIndex = rowIndex
        End Sub
        Public ReadOnly Property DataField As PivotGridField
        Public Property Value As Object
        Public ReadOnly Property ColumnIndex As Integer
        Public ReadOnly Property RowIndex As Integer
    End Class

    Public Class PivotFieldDisplayTextEventArgs
        Inherits EventArgs
        Public Sub New(field As PivotGridField, value As Object, displayText As String)
            Me.Field = field
            Me.Value = value
            Me.DisplayText = displayText
        End Sub
        Public ReadOnly Property Field As PivotGridField
        Public ReadOnly Property Value As Object
        Public Property DisplayText As String
    End Class

    Public Class PivotCustomDrawCellEventArgs
        Inherits EventArgs
        Public Sub New(columnIndex As Integer, rowIndex As Integer, dataField As PivotGridField, value As Object)
            Me.ColumnIndex = columnIndex
            Me.RowIndex = rowIndex
            Me.DataField = dataField
            Me.Value = value
        End Sub
        Public ReadOnly Property ColumnIndex As Integer
        Public ReadOnly Property RowIndex As Integer
        Public ReadOnly Property DataField As PivotGridField
        Public ReadOnly Property Value As Object
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Property Handled As Boolean
        Public ReadOnly Property ThreadSafeArgs As PivotCustomDrawCellEventArgs
            Get
                Return Me
            End Get
        End Property
    End Class

    Public Class PopupMenuShowingEventArgs
        Inherits EventArgs
        Public Sub New(menuType As PivotGridMenuType, hitInfo As PivotGridHitInfo, field As PivotGridField)
            Me.MenuType = menuType
            Me.HitInfo = hitInfo
            Me.Field = field
        End Sub
        Public ReadOnly Property MenuType As PivotGridMenuType
        Public ReadOnly Property HitInfo As PivotGridHitInfo
        Public ReadOnly Property Field As PivotGridField
        Public Property Menu As New DevExpress.Utils.Menu.DXPopupMenu()
        Public Property Allow As Boolean = True
    End Class

End Namespace
