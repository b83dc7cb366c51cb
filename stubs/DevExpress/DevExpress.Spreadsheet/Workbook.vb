' Plain stand-in for DevExpress (Spreadsheet): not the vendor's product.
' A workbook of real cells held by ClosedXML: the program writes and reads cells, styles and
' protection through these types and the workbook saves/loads a real xlsx.
Imports System.Drawing
Imports System.IO
Imports ClosedXML.Excel

Namespace DevExpress.Spreadsheet

    Public Enum SpreadsheetHorizontalAlignment
        General
        Left
        Center
        Right
        Fill
        Justify
        CenterContinuous
        Distributed
    End Enum

    Public Enum SpreadsheetVerticalAlignment
        Top
        Center
        Bottom
        Justify
        Distributed
    End Enum

    Public Enum BorderLineStyle
        None
        Thin
        Medium
        Dashed
        Dotted
        Thick
        [Double]
        Hair
    End Enum

    <Flags>
    Public Enum WorksheetProtectionPermissions
        [Default] = 0
        Objects = 1
        Scenarios = 2
        FormatCells = 4
        FormatColumns = 8
        FormatRows = 16
        InsertColumns = 32
        InsertRows = 64
        InsertHyperlinks = 128
        DeleteColumns = 256
        DeleteRows = 512
        SelectLockedCells = 1024
        Sort = 2048
        AutoFilters = 4096
        PivotTables = 8192
        SelectUnlockedCells = 16384
    End Enum

    Public Enum TableStyleElementType
        WholeTable
        HeaderRow
        TotalRow
        FirstColumn
        LastColumn
        FirstRowStripe
        SecondRowStripe
        FirstColumnStripe
        SecondColumnStripe
    End Enum

    Public Enum DocumentFormat
        Undefined
        Xlsx
        Xls
        Csv
        Text
    End Enum

    ''' <summary>A cell value: text, number, date, boolean or empty.</summary>
    Public Class CellValue
        Private ReadOnly _v As Object
        Public Sub New(v As Object)
            _v = v
        End Sub
        Public Shared ReadOnly Property Empty As New CellValue(Nothing)
        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return _v Is Nothing OrElse (TypeOf _v Is String AndAlso CStr(_v) = "")
            End Get
        End Property
        Public ReadOnly Property IsText As Boolean
            Get
                Return TypeOf _v Is String
            End Get
        End Property
        Public ReadOnly Property IsNumeric As Boolean
            Get
                Return TypeOf _v Is Double
            End Get
        End Property
        Public ReadOnly Property IsBoolean As Boolean
            Get
                Return TypeOf _v Is Boolean
            End Get
        End Property
        Public ReadOnly Property IsDateTime As Boolean
            Get
                Return TypeOf _v Is Date
            End Get
        End Property
        Public ReadOnly Property NumericValue As Double
            Get
                Return If(TypeOf _v Is Double, CDbl(_v), 0)
            End Get
        End Property
        Public ReadOnly Property TextValue As String
            Get
                Return If(TypeOf _v Is String, CStr(_v), Nothing)
            End Get
        End Property
        Public ReadOnly Property BooleanValue As Boolean
            Get
                Return TypeOf _v Is Boolean AndAlso CBool(_v)
            End Get
        End Property
        Public ReadOnly Property DateTimeValue As Date
            Get
                Return If(TypeOf _v Is Date, CDate(_v), Date.MinValue)
            End Get
        End Property
        Public Function ToObject() As Object
            Return _v
        End Function
        Public Overrides Function ToString() As String
            If _v Is Nothing Then Return ""
            If TypeOf _v Is Double Then Return CDbl(_v).ToString(Globalization.CultureInfo.CurrentCulture)
            Return _v.ToString()
        End Function
        Public Shared Function FromObject(v As Object) As CellValue
            If TypeOf v Is CellValue Then Return CType(v, CellValue)
            If v Is Nothing OrElse v Is DBNull.Value Then Return Empty
            If TypeOf v Is String OrElse TypeOf v Is Char Then Return New CellValue(v.ToString())
            If TypeOf v Is Boolean Then Return New CellValue(CBool(v))
            If TypeOf v Is Date Then Return New CellValue(CDate(v))
            If Microsoft.VisualBasic.IsNumeric(v) Then Return New CellValue(CDbl(v))
            Return New CellValue(v.ToString())
        End Function
        Public Shared Widening Operator CType(v As String) As CellValue
            Return FromObject(v)
        End Operator
        Public Shared Widening Operator CType(v As Double) As CellValue
            Return New CellValue(v)
        End Operator
        Public Shared Widening Operator CType(v As Integer) As CellValue
            Return New CellValue(CDbl(v))
        End Operator
        Public Shared Widening Operator CType(v As Long) As CellValue
            Return New CellValue(CDbl(v))
        End Operator
        Public Shared Widening Operator CType(v As Decimal) As CellValue
            Return New CellValue(CDbl(v))
        End Operator
        Public Shared Widening Operator CType(v As Date) As CellValue
            Return New CellValue(v)
        End Operator
        Public Shared Widening Operator CType(v As Boolean) As CellValue
            Return New CellValue(v)
        End Operator
    End Class

    Public Class SpreadsheetFont
        Private ReadOnly _s As IXLStyle
        Friend Sub New(s As IXLStyle)
            _s = s
        End Sub
        Public Property Bold As Boolean
            Get
                Return _s.Font.Bold
            End Get
            Set(value As Boolean)
                _s.Font.Bold = value
            End Set
        End Property
        Public Property Italic As Boolean
            Get
                Return _s.Font.Italic
            End Get
            Set(value As Boolean)
                _s.Font.Italic = value
            End Set
        End Property
        Public Property Color As Color
            Get
                Return If(_s.Font.FontColor.ColorType = XLColorType.Color, _s.Font.FontColor.Color, Color.Black)
            End Get
            Set(value As Color)
                _s.Font.FontColor = XLColor.FromColor(value)
            End Set
        End Property
        Public Property Size As Double
            Get
                Return _s.Font.FontSize
            End Get
            Set(value As Double)
                _s.Font.FontSize = value
            End Set
        End Property
        Public Property Name As String
            Get
                Return _s.Font.FontName
            End Get
            Set(value As String)
                _s.Font.FontName = value
            End Set
        End Property
    End Class

    Public Class Fill
        Private ReadOnly _s As IXLStyle
        Friend Sub New(s As IXLStyle)
            _s = s
        End Sub
        Public Property BackgroundColor As Color
            Get
                Return If(_s.Fill.BackgroundColor.ColorType = XLColorType.Color, _s.Fill.BackgroundColor.Color, Color.Empty)
            End Get
            Set(value As Color)
                _s.Fill.BackgroundColor = XLColor.FromColor(value)
            End Set
        End Property
    End Class

    Public Class Alignment
        Private ReadOnly _s As IXLStyle
        Friend Sub New(s As IXLStyle)
            _s = s
        End Sub
        Public Property Horizontal As SpreadsheetHorizontalAlignment
            Get
                Return CType([Enum].Parse(GetType(SpreadsheetHorizontalAlignment), _s.Alignment.Horizontal.ToString()), SpreadsheetHorizontalAlignment)
            End Get
            Set(value As SpreadsheetHorizontalAlignment)
                _s.Alignment.Horizontal = CType([Enum].Parse(GetType(XLAlignmentHorizontalValues), value.ToString()), XLAlignmentHorizontalValues)
            End Set
        End Property
        Public Property Vertical As SpreadsheetVerticalAlignment
            Get
                Return CType([Enum].Parse(GetType(SpreadsheetVerticalAlignment), _s.Alignment.Vertical.ToString()), SpreadsheetVerticalAlignment)
            End Get
            Set(value As SpreadsheetVerticalAlignment)
                _s.Alignment.Vertical = CType([Enum].Parse(GetType(XLAlignmentVerticalValues), value.ToString()), XLAlignmentVerticalValues)
            End Set
        End Property
        Public Property WrapText As Boolean
            Get
                Return _s.Alignment.WrapText
            End Get
            Set(value As Boolean)
                _s.Alignment.WrapText = value
            End Set
        End Property
    End Class

    Public Class Border
        Private ReadOnly _s As IXLStyle
        Private ReadOnly _side As String
        Friend Sub New(s As IXLStyle, side As String)
            _s = s
            _side = side
        End Sub
        Private Shared Function ToXL(v As BorderLineStyle) As XLBorderStyleValues
            Select Case v
                Case BorderLineStyle.None : Return XLBorderStyleValues.None
                Case BorderLineStyle.Medium : Return XLBorderStyleValues.Medium
                Case BorderLineStyle.Dashed : Return XLBorderStyleValues.Dashed
                Case BorderLineStyle.Dotted : Return XLBorderStyleValues.Dotted
                Case BorderLineStyle.Thick : Return XLBorderStyleValues.Thick
                Case BorderLineStyle.Double : Return XLBorderStyleValues.Double
                Case BorderLineStyle.Hair : Return XLBorderStyleValues.Hair
                Case Else : Return XLBorderStyleValues.Thin
            End Select
        End Function
        Public Property LineStyle As BorderLineStyle
            Get
                Dim v As XLBorderStyleValues
                Select Case _side
                    Case "Top" : v = _s.Border.TopBorder
                    Case "Bottom" : v = _s.Border.BottomBorder
                    Case "Left" : v = _s.Border.LeftBorder
                    Case Else : v = _s.Border.RightBorder
                End Select
                Dim r As BorderLineStyle
                ' A ClosedXML border style with no member of the same name here, such as
                ' MediumDashed, reads back as Thin; DevExpress's own line-style enum has such
                ' members.
                Return If([Enum].TryParse(v.ToString(), r), r, BorderLineStyle.Thin)
            End Get
            Set(value As BorderLineStyle)
                Select Case _side
                    Case "Top" : _s.Border.TopBorder = ToXL(value)
                    Case "Bottom" : _s.Border.BottomBorder = ToXL(value)
                    Case "Left" : _s.Border.LeftBorder = ToXL(value)
                    Case Else : _s.Border.RightBorder = ToXL(value)
                End Select
            End Set
        End Property
        Public Property Color As Color
            Get
                Dim c As XLColor
                Select Case _side
                    Case "Top" : c = _s.Border.TopBorderColor
                    Case "Bottom" : c = _s.Border.BottomBorderColor
                    Case "Left" : c = _s.Border.LeftBorderColor
                    Case Else : c = _s.Border.RightBorderColor
                End Select
                Return If(c.ColorType = XLColorType.Color, c.Color, Color.Black)
            End Get
            Set(value As Color)
                Dim c As XLColor = XLColor.FromColor(value)
                Select Case _side
                    Case "Top" : _s.Border.TopBorderColor = c
                    Case "Bottom" : _s.Border.BottomBorderColor = c
                    Case "Left" : _s.Border.LeftBorderColor = c
                    Case Else : _s.Border.RightBorderColor = c
                End Select
            End Set
        End Property
        Friend Shared Function Convert(v As BorderLineStyle) As XLBorderStyleValues
            Return ToXL(v)
        End Function
    End Class

    Public Class Borders
        Private ReadOnly _s As IXLStyle
        Friend Sub New(s As IXLStyle)
            _s = s
        End Sub
        Public ReadOnly Property TopBorder As Border
            Get
                Return New Border(_s, "Top")
            End Get
        End Property
        Public ReadOnly Property BottomBorder As Border
            Get
                Return New Border(_s, "Bottom")
            End Get
        End Property
        Public ReadOnly Property LeftBorder As Border
            Get
                Return New Border(_s, "Left")
            End Get
        End Property
        Public ReadOnly Property RightBorder As Border
            Get
                Return New Border(_s, "Right")
            End Get
        End Property
        Public Sub SetAllBorders(color As Color, style As BorderLineStyle)
            ' Only the outer edges of the range get the line and color here, unlike DevExpress,
            ' where SetAllBorders also draws the borders between inner cells; so SetOutsideBorders
            ' ends up doing the same thing in this stub.
            _s.Border.OutsideBorder = Border.Convert(style)
            _s.Border.OutsideBorderColor = XLColor.FromColor(color)
        End Sub
        Public Sub SetOutsideBorders(color As Color, style As BorderLineStyle)
            SetAllBorders(color, style)
        End Sub
        Public Sub RemoveBorders()
            ' Only the outer border is set to none here; DevExpress removes every border of the
            ' range, inner ones included.
            _s.Border.OutsideBorder = XLBorderStyleValues.None
        End Sub
    End Class

    Public Class Protection
        Private ReadOnly _s As IXLStyle
        Friend Sub New(s As IXLStyle)
            _s = s
        End Sub
        Public Property Locked As Boolean
            Get
                Return _s.Protection.Locked
            End Get
            Set(value As Boolean)
                _s.Protection.Locked = value
            End Set
        End Property
        Public Property Hidden As Boolean
            Get
                Return _s.Protection.Hidden
            End Get
            Set(value As Boolean)
                _s.Protection.Hidden = value
            End Set
        End Property
    End Class

    ''' <summary>A rectangular block of cells (0-based rows and columns).</summary>
    Public Class CellRange
        Friend ReadOnly XL As IXLRange
        Friend ReadOnly Sheet As Worksheet
        Friend Sub New(sheet As Worksheet, xl As IXLRange)
            Me.Sheet = sheet
            Me.XL = xl
        End Sub
        Public ReadOnly Property Worksheet As Worksheet
            Get
                Return Sheet
            End Get
        End Property
        Public ReadOnly Property TopRowIndex As Integer
            Get
                Return XL.FirstRow().RowNumber() - 1
            End Get
        End Property
        Public ReadOnly Property BottomRowIndex As Integer
            Get
                Return XL.LastRow().RowNumber() - 1
            End Get
        End Property
        Public ReadOnly Property LeftColumnIndex As Integer
            Get
                Return XL.FirstColumn().ColumnNumber() - 1
            End Get
        End Property
        Public ReadOnly Property RightColumnIndex As Integer
            Get
                Return XL.LastColumn().ColumnNumber() - 1
            End Get
        End Property
        Public ReadOnly Property RowCount As Integer
            Get
                Return XL.RowCount()
            End Get
        End Property
        Public ReadOnly Property ColumnCount As Integer
            Get
                Return XL.ColumnCount()
            End Get
        End Property
        Public Overridable ReadOnly Property Font As SpreadsheetFont
            Get
                Return New SpreadsheetFont(XL.Style)
            End Get
        End Property
        Public Overridable ReadOnly Property Fill As Fill
            Get
                Return New Fill(XL.Style)
            End Get
        End Property
        Public Overridable ReadOnly Property Alignment As Alignment
            Get
                Return New Alignment(XL.Style)
            End Get
        End Property
        Public Overridable ReadOnly Property Borders As Borders
            Get
                Return New Borders(XL.Style)
            End Get
        End Property
        Public Overridable ReadOnly Property Protection As Protection
            Get
                Return New Protection(XL.Style)
            End Get
        End Property
        Public Overridable Property NumberFormat As String
            Get
                Return XL.Style.NumberFormat.Format
            End Get
            Set(value As String)
                XL.Style.NumberFormat.Format = value
            End Set
        End Property
        Public Overridable Property Value As CellValue
            Get
                Return Sheet.Cells(TopRowIndex, LeftColumnIndex).Value
            End Get
            Set(value As CellValue)
                For Each c In XL.Cells()
                    Worksheet.Store(c, value)
                Next
            End Set
        End Property
        Public Sub SetValue(v As Object)
            Value = CellValue.FromObject(v)
        End Sub
        Default Public ReadOnly Property Item(row As Integer, column As Integer) As Cell
            Get
                Return Sheet.Cells(TopRowIndex + row, LeftColumnIndex + column)
            End Get
        End Property
        Public Function GetReferenceA1() As String
            Return XL.RangeAddress.ToStringRelative()
        End Function
    End Class

    Public Class Cell
        Inherits CellRange
        Friend ReadOnly C As IXLCell
        Friend Sub New(sheet As Worksheet, c As IXLCell)
            MyBase.New(sheet, c.AsRange())
            Me.C = c
        End Sub
        Public ReadOnly Property RowIndex As Integer
            Get
                Return C.Address.RowNumber - 1
            End Get
        End Property
        Public ReadOnly Property ColumnIndex As Integer
            Get
                Return C.Address.ColumnNumber - 1
            End Get
        End Property
        Public Overrides Property Value As CellValue
            Get
                Return Worksheet.Read(C)
            End Get
            Set(value As CellValue)
                Worksheet.Store(C, value)
            End Set
        End Property
        Public Property Formula As String
            Get
                ' Read back without a leading equals sign, since the setter strips it before
                ' handing the text to ClosedXML; DevExpress gives the formula with its leading
                ' equals sign.
                Return C.FormulaA1
            End Get
            Set(value As String)
                C.FormulaA1 = If(value, "").TrimStart("="c)
            End Set
        End Property
        Public ReadOnly Property DisplayText As String
            Get
                Return C.GetFormattedString()
            End Get
        End Property
    End Class

    Public Class RangeProvider
        Private ReadOnly _s As Worksheet
        Friend Sub New(s As Worksheet)
            _s = s
        End Sub
        ''' <summary>Left column, top row, right column, bottom row (0-based).</summary>
        Public Function FromLTRB(left As Integer, top As Integer, right As Integer, bottom As Integer) As CellRange
            Return New CellRange(_s, _s.XL.Range(top + 1, left + 1, bottom + 1, right + 1))
        End Function
        Default Public ReadOnly Property Item(reference As String) As CellRange
            Get
                Return New CellRange(_s, _s.XL.Range(reference))
            End Get
        End Property
    End Class

    Public Class Column
        Private ReadOnly _c As IXLColumn
        Friend Sub New(c As IXLColumn)
            _c = c
        End Sub
        Public Sub AutoFit()
            _c.AdjustToContents()
        End Sub
        ''' <summary>Width in the program's units (about 1/20 of a character width unit).</summary>
        Public Property Width As Double
            Get
                Return _c.Width * 20
            End Get
            Set(value As Double)
                _c.Width = value / 20
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return Not _c.IsHidden
            End Get
            Set(value As Boolean)
                If value Then _c.Unhide() Else _c.Hide()
            End Set
        End Property
    End Class

    Public Class ColumnCollection
        Private ReadOnly _s As Worksheet
        Friend Sub New(s As Worksheet)
            _s = s
        End Sub
        Default Public ReadOnly Property Item(index As Integer) As Column
            Get
                Return New Column(_s.XL.Column(index + 1))
            End Get
        End Property
        Public Sub AutoFit(first As Integer, last As Integer)
            _s.XL.Columns(first + 1, last + 1).AdjustToContents()
        End Sub
        Public ReadOnly Property LastUsedIndex As Integer
            Get
                Dim c = _s.XL.LastColumnUsed()
                Return If(c Is Nothing, -1, c.ColumnNumber() - 1)
            End Get
        End Property
    End Class

    Public Class RowCollection
        Private ReadOnly _s As Worksheet
        Friend Sub New(s As Worksheet)
            _s = s
        End Sub
        Public ReadOnly Property LastUsedIndex As Integer
            Get
                Dim r = _s.XL.LastRowUsed()
                Return If(r Is Nothing, -1, r.RowNumber() - 1)
            End Get
        End Property
        Default Public ReadOnly Property Item(index As Integer) As CellRange
            Get
                Return New CellRange(_s, _s.XL.Row(index + 1).AsRange())
            End Get
        End Property
    End Class

    Public Class Worksheet
        Friend ReadOnly XL As IXLWorksheet
        Friend ReadOnly Book As Workbook
        Friend Sub New(book As Workbook, xl As IXLWorksheet)
            Me.Book = book
            Me.XL = xl
        End Sub

        Public Property Name As String
            Get
                Return XL.Name
            End Get
            Set(value As String)
                XL.Name = value
            End Set
        End Property
        Public ReadOnly Property Index As Integer
            Get
                Return XL.Position - 1
            End Get
        End Property
        Public ReadOnly Property Workbook As IWorkbook
            Get
                Return Book
            End Get
        End Property
        Public ReadOnly Property Cells(row As Integer, column As Integer) As Cell
            Get
                Return New Cell(Me, XL.Cell(row + 1, column + 1))
            End Get
        End Property
        Public ReadOnly Property Cells(reference As String) As Cell
            Get
                Return New Cell(Me, XL.Cell(reference))
            End Get
        End Property
        Public ReadOnly Property Range As RangeProvider
            Get
                Return New RangeProvider(Me)
            End Get
        End Property
        Public ReadOnly Property Columns As ColumnCollection
            Get
                Return New ColumnCollection(Me)
            End Get
        End Property
        Public ReadOnly Property Rows As RowCollection
            Get
                Return New RowCollection(Me)
            End Get
        End Property
        Public ReadOnly Property IsProtected As Boolean
            Get
                Return XL.IsProtected
            End Get
        End Property
        Public Sub Protect(password As String, permissions As WorksheetProtectionPermissions)
            ' The permissions argument is ignored in this stub, so ClosedXML's default protection
            ' applies; in DevExpress the permissions decide which actions stay allowed on the
            ' protected sheet.
            XL.Protect(password)
        End Sub
        Public Sub Unprotect(password As String)
            XL.Unprotect(password)
        End Sub
        Public Function GetUsedRange() As CellRange
            Dim r = XL.RangeUsed()
            Return New CellRange(Me, If(r, XL.Range(1, 1, 1, 1)))
        End Function
        Public Sub ClearContents(range As CellRange)
            range.XL.Clear(XLClearOptions.Contents)
        End Sub
        Public Sub ClearFormats(range As CellRange)
            range.XL.Clear(XLClearOptions.AllFormats)
        End Sub
        Public Sub Clear(range As CellRange)
            range.XL.Clear(XLClearOptions.All)
        End Sub
        Public Sub MergeCells(range As CellRange)
            range.XL.Merge()
        End Sub
        Public Sub FreezePanes(rowOffset As Integer, columnOffset As Integer)
            XL.SheetView.Freeze(rowOffset + 1, columnOffset + 1)
        End Sub
        Public Sub ScrollToRow(index As Integer)
            Book.OnScroll(Me, index, -1)
        End Sub
        Public Sub ScrollToColumn(index As Integer)
            Book.OnScroll(Me, -1, index)
        End Sub

        Friend Shared Function Read(c As IXLCell) As CellValue
            Dim v As XLCellValue = c.Value
            Select Case v.Type
                Case XLDataType.Blank : Return CellValue.Empty
                Case XLDataType.Boolean : Return New CellValue(v.GetBoolean())
                Case XLDataType.Number : Return New CellValue(v.GetNumber())
                Case XLDataType.DateTime : Return New CellValue(v.GetDateTime())
                Case XLDataType.TimeSpan : Return New CellValue(v.GetTimeSpan().ToString())
                Case XLDataType.Text : Return New CellValue(v.GetText())
                Case Else : Return New CellValue(c.GetFormattedString())
            End Select
        End Function

        Friend Sub Store(c As IXLCell, value As CellValue)
            Dim o As Object = If(value Is Nothing, Nothing, value.ToObject())
            DevExpress.XtraPrinting.PlainDocument.SetCell(c, o)
            Book.OnChanged()
        End Sub
    End Class

    Public Class WorksheetCollection
        Implements IEnumerable(Of Worksheet)
        Private ReadOnly _b As Workbook
        Friend Sub New(b As Workbook)
            _b = b
        End Sub
        Default Public ReadOnly Property Item(index As Integer) As Worksheet
            Get
                Return New Worksheet(_b, _b.XL.Worksheet(index + 1))
            End Get
        End Property
        Default Public ReadOnly Property Item(name As String) As Worksheet
            Get
                Return New Worksheet(_b, _b.XL.Worksheet(name))
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return _b.XL.Worksheets.Count
            End Get
        End Property
        Public Function Add() As Worksheet
            Return Add("Hoja" & (Count + 1))
        End Function
        Public Function Add(name As String) As Worksheet
            Return New Worksheet(_b, _b.XL.Worksheets.Add(name))
        End Function
        Public ReadOnly Property ActiveWorksheet As Worksheet
            Get
                ' Always the first sheet and read-only here, unlike DevExpress, where the active
                ' worksheet can be any sheet and can be set.
                Return Item(0)
            End Get
        End Property
        Public Function GetEnumerator() As IEnumerator(Of Worksheet) Implements IEnumerable(Of Worksheet).GetEnumerator
            Return Enumerable.Range(0, Count).Select(Function(i) Item(i)).GetEnumerator()
        End Function
        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Interface IWorkbook
        ReadOnly Property Worksheets As WorksheetCollection
        Sub BeginUpdate()
        Sub EndUpdate()
        Sub SaveDocument(fileName As String)
        Sub SaveDocument(stream As Stream, format As DocumentFormat)
        Sub LoadDocument(fileName As String)
        Sub LoadDocument(stream As Stream, format As DocumentFormat)
    End Interface

    ''' <summary>A workbook held in memory by ClosedXML.</summary>
    Public Class Workbook
        Implements IWorkbook, IDisposable

        Friend XL As New XLWorkbook()
        Private _updates As Integer
        Friend Event Changed As EventHandler
        Friend Event Scrolled(sheet As Worksheet, row As Integer, column As Integer)

        Public Sub New()
            XL.Worksheets.Add("Hoja1")
        End Sub

        Public ReadOnly Property Worksheets As WorksheetCollection Implements IWorkbook.Worksheets
            Get
                Return New WorksheetCollection(Me)
            End Get
        End Property

        Public Sub BeginUpdate() Implements IWorkbook.BeginUpdate
            _updates += 1
        End Sub
        Public Sub EndUpdate() Implements IWorkbook.EndUpdate
            _updates = Math.Max(0, _updates - 1)
            OnChanged()
        End Sub

        Friend Sub OnChanged()
            If _updates = 0 Then RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Friend Sub OnScroll(s As Worksheet, row As Integer, column As Integer)
            RaiseEvent Scrolled(s, row, column)
        End Sub

        Public Sub SaveDocument(fileName As String) Implements IWorkbook.SaveDocument
            XL.SaveAs(fileName)
        End Sub
        Public Sub SaveDocument(fileName As String, format As DocumentFormat)
            ' The format argument is ignored here; DevExpress saves in the requested format, such
            ' as csv or xls.
            XL.SaveAs(fileName)
        End Sub
        Public Sub SaveDocument(stream As Stream, format As DocumentFormat) Implements IWorkbook.SaveDocument
            ' The format is ignored and ClosedXML writes the stream as an xlsx package, unlike
            ' DevExpress, which writes the requested format.
            XL.SaveAs(stream)
        End Sub
        Public Sub LoadDocument(fileName As String) Implements IWorkbook.LoadDocument
            XL = New XLWorkbook(fileName)
            OnChanged()
        End Sub
        Public Sub LoadDocument(fileName As String, format As DocumentFormat)
            ' The format is ignored; ClosedXML opens only Open XML workbooks, while DevExpress
            ' also loads formats such as csv and xls.
            LoadDocument(fileName)
        End Sub
        Public Sub LoadDocument(stream As Stream, format As DocumentFormat) Implements IWorkbook.LoadDocument
            ' As with the file overload, the format is ignored and ClosedXML reads the stream only
            ' as an Open XML workbook, unlike DevExpress.
            XL = New XLWorkbook(stream)
            OnChanged()
        End Sub
        Public Sub CreateNewDocument()
            XL = New XLWorkbook()
            XL.Worksheets.Add("Hoja1")
            OnChanged()
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            XL.Dispose()
        End Sub
    End Class

End Namespace
