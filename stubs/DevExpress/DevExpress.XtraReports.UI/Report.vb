' Plain stand-in for DevExpress (XtraReports.UI): not the vendor's product.
' A report lays out its bands' controls top to bottom, repeats the detail band for each row of
' its data source, raises BeforePrint on report, bands and controls, and writes what it printed
' through the shared PlainDocument (preview window, PDF, xlsx).
Imports System.ComponentModel
Imports System.Drawing
Imports System.IO
Imports System.Text.RegularExpressions
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.Parameters

Namespace DevExpress.XtraReports.UI

    Public Class XRControlCollection
        Inherits System.Collections.ObjectModel.Collection(Of XRControl)
        Private ReadOnly _owner As XRControl
        Friend Sub New(owner As XRControl)
            _owner = owner
        End Sub
        Public Sub AddRange(items As XRControl())
            For Each c As XRControl In items
                Add(c)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As XRControl)
            item.Parent = _owner
            MyBase.InsertItem(index, item)
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As XRControl
            Get
                Return Me.FirstOrDefault(Function(c) c.Name = name)
            End Get
        End Property
    End Class

    Public Class ExpressionBinding
        Public Sub New()
        End Sub
        Public Sub New(eventName As String, propertyName As String, expression As String)
            Me.EventName = eventName
            Me.PropertyName = propertyName
            Me.Expression = expression
        End Sub
        Public Property EventName As String
        Public Property PropertyName As String
        Public Property Expression As String
    End Class

    Public Class XRBinding
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
        End Sub
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String, formatString As String)
            Me.New(propertyName, dataSource, dataMember)
            Me.FormatString = formatString
        End Sub
        Public Property PropertyName As String
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property FormatString As String
    End Class

    Public Class StylePriority
        Public Property UseFont As Boolean = True
        Public Property UseForeColor As Boolean = True
        Public Property UseBackColor As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UsePadding As Boolean = True
    End Class

    Public Class XRControlStyle
        Inherits Component
        Public Property Name As String
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property BorderColor As Color
        Public Property Font As Font
        Public Property Padding As Object
        Public Property TextAlignment As Object
        Public Property Borders As Object
        Public Property BorderWidth As Single
    End Class

    ''' <summary>Base of report controls and bands.</summary>
    Public Class XRControl
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
            _controls = New XRControlCollection(Me)
        End Sub

        Private ReadOnly _controls As XRControlCollection
        Public ReadOnly Property Controls As XRControlCollection
            Get
                Return _controls
            End Get
        End Property
        Public Property Parent As XRControl
        Public Property Name As String
        Public Overridable Property Text As String = ""
        Public Property Visible As Boolean = True
        Public Property BackColor As Color = Color.Transparent
        Public Property ForeColor As Color = Color.Black
        Public Property BorderColor As Color
        Public Property BorderWidth As Single
        Public Property Borders As Object
        Public Property BorderDashStyle As Object
        Public Property Font As Font
        Public Property Padding As Object
        Public Property TextAlignment As Object
        Public Property TextFormatString As String
        Public Property WordWrap As Boolean = True
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
        Public Property Multiline As Boolean
        Public Property AnchorVertical As Object
        Public Property AnchorHorizontal As Object
        Public Property Dpi As Single = 100
        Public Property StyleName As String
        Public Property Tag As Object
        Public Property KeepTogether As Boolean
        Public Property LocationFloat As Object
        Public Property SizeF As SizeF
        Public Property Width As Integer
            Get
                Return CInt(SizeF.Width)
            End Get
            Set(value As Integer)
                SizeF = New SizeF(value, SizeF.Height)
            End Set
        End Property
        Public Property Height As Integer
            Get
                Return CInt(SizeF.Height)
            End Get
            Set(value As Integer)
                SizeF = New SizeF(SizeF.Width, value)
            End Set
        End Property
        Public Property WidthF As Single
            Get
                Return SizeF.Width
            End Get
            Set(value As Single)
                SizeF = New SizeF(value, SizeF.Height)
            End Set
        End Property
        Public Property HeightF As Single
            Get
                Return SizeF.Height
            End Get
            Set(value As Single)
                SizeF = New SizeF(SizeF.Width, value)
            End Set
        End Property
        Public ReadOnly Property StylePriority As New StylePriority()
        Public ReadOnly Property ExpressionBindings As New List(Of ExpressionBinding)
        Public ReadOnly Property DataBindings As New XRBindingCollection()

        Public Event BeforePrint As CancelEventHandler
        Public Event AfterPrint As EventHandler

        ''' <summary>Raises BeforePrint; False when a handler cancelled printing.</summary>
        Protected Friend Function OnBeforePrint() As Boolean
            Dim e As New CancelEventArgs()
            RaiseEvent BeforePrint(Me, e)
            Return Not e.Cancel
        End Function

        Protected Friend Sub OnAfterPrint()
            RaiseEvent AfterPrint(Me, EventArgs.Empty)
        End Sub

        Friend ReadOnly Property TopY As Single
            Get
                Dim p As Object = LocationFloat
                If p Is Nothing Then Return 0
                Try
                    Return CSng(p.Y)
                Catch
                    Return 0
                End Try
            End Get
        End Property

        Friend ReadOnly Property LeftX As Single
            Get
                Dim p As Object = LocationFloat
                If p Is Nothing Then Return 0
                Try
                    Return CSng(p.X)
                Catch
                    Return 0
                End Try
            End Get
        End Property

        Public ReadOnly Property Report As XtraReport
            Get
                Dim c As XRControl = Me
                While c IsNot Nothing AndAlso Not TypeOf c Is XtraReport
                    c = c.Parent
                End While
                Return CType(c, XtraReport)
            End Get
        End Property

        Public ReadOnly Property Band As Band
            Get
                Dim c As XRControl = Parent
                While c IsNot Nothing AndAlso Not TypeOf c Is Band
                    c = c.Parent
                End While
                Return CType(c, Band)
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>The controls FindControl looks in: a control's own; a report adds its bands.</summary>
        Protected Overridable ReadOnly Property Hijos As IEnumerable(Of XRControl)
            Get
                Return Controls.Cast(Of XRControl)()
            End Get
        End Property

        Public Function FindControl(name As String, ignoreCase As Boolean) As XRControl
            For Each c As XRControl In Hijos
                If String.Equals(c.Name, name, If(ignoreCase, StringComparison.OrdinalIgnoreCase, StringComparison.Ordinal)) Then Return c
                Dim r = c.FindControl(name, ignoreCase)
                If r IsNot Nothing Then Return r
            Next
            Return Nothing
        End Function

        ''' <summary>Text bound from the current data row (expression or data bindings), or Text.</summary>
        Friend Function PrintedText(row As DataRowView) As String
            Dim t As String = Text
            Dim eb = ExpressionBindings.FirstOrDefault(Function(b) b.PropertyName = "Text")
            If eb IsNot Nothing Then
                t = EvalExpression(eb.Expression, row)
            Else
                Dim db = DataBindings.FirstOrDefault(Function(b) b.PropertyName = "Text")
                If db IsNot Nothing AndAlso row IsNot Nothing Then
                    Dim col As String = db.DataMember.Split("."c).Last()
                    If row.Row.Table.Columns.Contains(col) Then
                        Dim v As Object = row(col)
                        t = If(String.IsNullOrEmpty(db.FormatString), PlainDocument.Format(v), String.Format(db.FormatString, v))
                    End If
                End If
            End If
            If Not String.IsNullOrEmpty(TextFormatString) AndAlso t IsNot Nothing Then
                Dim d As Double
                If Double.TryParse(t, d) Then t = String.Format(TextFormatString, d) Else t = String.Format(TextFormatString, t)
            End If
            Return t
        End Function

        ''' <summary>
        ''' Only bracketed field references, including Parameters.Name, are replaced by values, and
        ''' then quotes and " + " are stripped, so any other operator or function stays as raw text,
        ''' unlike DevExpress, which evaluates its whole expression language.
        ''' </summary>
        Private Function EvalExpression(expr As String, row As DataRowView) As String
            If expr Is Nothing Then Return ""
            Dim rep As XtraReport = Report
            Dim m = Regex.Match(expr.Trim(), "^\[([^\]]+)\]$")
            If m.Success Then Return PlainDocument.Format(FieldValue(m.Groups(1).Value, row, rep))
            Dim s As String = Regex.Replace(expr, "\[([^\]]+)\]", Function(x) PlainDocument.Format(FieldValue(x.Groups(1).Value, row, rep)))
            Return s.Replace("'", "").Replace(" + ", "")
        End Function

        Private Shared Function FieldValue(name As String, row As DataRowView, rep As XtraReport) As Object
            If name.StartsWith("Parameters.") AndAlso rep IsNot Nothing Then
                Dim p = rep.Parameters(name.Substring(11))
                Return If(p Is Nothing, Nothing, p.Value)
            End If
            name = name.Split("."c).Last()
            If row IsNot Nothing AndAlso row.Row.Table.Columns.Contains(name) Then Return row(name)
            Return Nothing
        End Function

        ''' <summary>Adds what this control prints to the document.</summary>
        Friend Overridable Sub Render(doc As PlainDocument, row As DataRowView)
            If Controls.Count > 0 Then
                XtraReport.RenderControls(Controls, doc, row)
            Else
                Dim t As String = PrintedText(row)
                If Not String.IsNullOrEmpty(t) Then doc.AddText(t)
            End If
        End Sub
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)
        Public Overloads Sub AddRange(items As XRBinding())
            MyBase.AddRange(items)
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl
        ''' <summary>
        ''' Summary is only stored in this stub, which prints the label's bound or plain text and
        ''' computes no total, unlike DevExpress, which evaluates the label's summary over its rows.
        ''' </summary>
        Public Property Summary As Object
        Public Property AutoWidth As Boolean
        Public Property NullValueText As String
    End Class

    Public Class XRLine
        Inherits XRControl
        Public Property LineWidth As Single
        Public Property LineStyle As Object
        Public Property LineDirection As Object
        ''' <summary>
        ''' A line prints nothing in this stub, unlike DevExpress, which draws it in the document.
        ''' </summary>
        Friend Overrides Sub Render(doc As PlainDocument, row As DataRowView)
        End Sub
    End Class

    Public Class XRPictureBox
        Inherits XRControl
        Public Property Image As Image
        Public Property ImageSource As Object
        Public Property ImageUrl As String
        Public Property Sizing As Object
        Public Property ImageAlignment As Object
        ''' <summary>
        ''' A picture box prints nothing in this stub, unlike DevExpress, which places its image in
        ''' the document.
        ''' </summary>
        Friend Overrides Sub Render(doc As PlainDocument, row As DataRowView)
        End Sub
    End Class

    ''' <summary>Rich text shown as its plain text.</summary>
    Public Class XRRichText
        Inherits XRControl
        Private _rtf As String
        Public Property Rtf As String
            Get
                Return _rtf
            End Get
            Set(value As String)
                _rtf = value
                ' This stub keeps only the plain text of the RTF for printing, or the raw string
                ' when RichTextBox rejects it, unlike DevExpress, which prints the formatted rich
                ' text.
                Try
                    Using rb As New System.Windows.Forms.RichTextBox()
                        rb.Rtf = value
                        MyBase.Text = rb.Text
                    End Using
                Catch
                    MyBase.Text = value
                End Try
            End Set
        End Property
        Public Property SerializableRtfString As String
            Get
                Return _rtf
            End Get
            Set(value As String)
                Rtf = value
            End Set
        End Property
        Public Property Html As String
    End Class

    Public Enum BandKind
        None
        TopMargin
        ReportHeader
        PageHeader
        GroupHeader
        Detail
        DetailReport
        GroupFooter
        ReportFooter
        PageFooter
        BottomMargin
    End Enum

    Public Class Band
        Inherits XRControl
        Public Property PageBreak As Object
        Public Property RepeatEveryPage As Boolean
        Public Property Level As Integer
        Private ReadOnly _kind As BandKind
        Protected Sub New(kind As BandKind)
            _kind = kind
        End Sub
        Public ReadOnly Property BandKind As BandKind
            Get
                Return _kind
            End Get
        End Property
        Public Property MultiColumn As Object
        Public Property SortFields As Object
    End Class

    Public Class TopMarginBand
        Inherits Band
        Public Sub New()
            MyBase.New(BandKind.TopMargin)
        End Sub
    End Class
    Public Class BottomMarginBand
        Inherits Band
        Public Sub New()
            MyBase.New(BandKind.BottomMargin)
        End Sub
    End Class
    Public Class ReportHeaderBand
        Inherits Band
        Public Sub New()
            MyBase.New(BandKind.ReportHeader)
        End Sub
    End Class
    Public Class ReportFooterBand
        Inherits Band
        Public Sub New()
            MyBase.New(BandKind.ReportFooter)
        End Sub
    End Class
    Public Class PageHeaderBand
        Inherits Band
        Public Sub New()
            MyBase.New(BandKind.PageHeader)
        End Sub
    End Class
    Public Class PageFooterBand
        Inherits Band
        Public Sub New()
            MyBase.New(BandKind.PageFooter)
        End Sub
    End Class
    Public Class GroupHeaderBand
        Inherits Band
        Public Sub New()
            MyBase.New(BandKind.GroupHeader)
        End Sub
        Public Property GroupFields As New List(Of Object)
        Public Property GroupUnion As Object
    End Class
    Public Class DetailBand
        Inherits Band
        Public Sub New()
            MyBase.New(BandKind.Detail)
        End Sub
    End Class

    Public Class BandCollection
        Inherits System.Collections.ObjectModel.Collection(Of Band)
        Private ReadOnly _owner As XtraReport
        Friend Sub New(owner As XtraReport)
            _owner = owner
        End Sub
        Public Sub AddRange(items As Band())
            For Each b As Band In items
                Add(b)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Band)
            item.Parent = _owner
            MyBase.InsertItem(index, item)
        End Sub
        Default Public Overloads ReadOnly Property Item(kind As BandKind) As Band
            Get
                Return Me.FirstOrDefault(Function(b) b.BandKind = kind)
            End Get
        End Property
        Default Public Overloads ReadOnly Property Item(name As String) As Band
            Get
                Return Me.FirstOrDefault(Function(b) b.Name = name)
            End Get
        End Property
    End Class

    Public Class XRControlStyleSheet
        Inherits List(Of XRControlStyle)
        Public Overloads Sub AddRange(items As XRControlStyle())
            MyBase.AddRange(items)
        End Sub
    End Class

    ''' <summary>A report: bands of controls over an optional data source.</summary>
    Public Class XtraReport
        Inherits Band


        Private ReadOnly _bands As BandCollection
        Public ReadOnly Property Bands As BandCollection
            Get
                Return _bands
            End Get
        End Property
        Public Sub New()
            MyBase.New(BandKind.None)
            _bands = New BandCollection(Me)
        End Sub
        Public ReadOnly Property Parameters As New ParameterCollection()
        Public ReadOnly Property StyleSheet As New XRControlStyleSheet()
        Public ReadOnly Property ComponentStorage As New List(Of IComponent)
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property DataAdapter As Object
        Public Property FilterString As String
        Public Property Margins As System.Drawing.Printing.Margins = New System.Drawing.Printing.Margins(100, 100, 100, 100)
        Public Property Version As String
        Public Property Landscape As Boolean
        Public Property PaperKind As Object
        Public Property PageWidth As Integer = 850
        Public Property PageHeight As Integer = 1100
        Public Property DisplayName As String
        Public Property ReportUnit As Object
        Public Property RequestParameters As Boolean = True
        Public Property ShowPrintMarginsWarning As Boolean = True
        Public Property PrintingSystem As New PrintingSystem()
        Private _doc As PlainDocument

        Public Sub AddBand(b As Band)
            Bands.Add(b)
        End Sub

        Protected Overrides ReadOnly Property Hijos As IEnumerable(Of XRControl)
            Get
                Return Bands.Cast(Of XRControl)().Concat(MyBase.Hijos)
            End Get
        End Property

        ''' <summary>Runs BeforePrint and lays out every band into a fresh printout.</summary>
        Public Sub CreateDocument()
            Dim doc As New PlainDocument() With {.Landscape = Landscape, .Title = If(DisplayName, "")}
            RenderInto(doc)
            _doc = doc
            PrintingSystem.Document = doc
        End Sub

        ''' <summary>
        ''' buildPagesInBackground is ignored here and the document is always built at once on the
        ''' calling thread, unlike DevExpress, which can build pages in the background.
        ''' </summary>
        Public Sub CreateDocument(buildPagesInBackground As Boolean)
            CreateDocument()
        End Sub

        Friend Sub RenderInto(doc As PlainDocument)
            If Not OnBeforePrint() Then Return
            ' Each band kind prints once, in this fixed order, so page headers and footers are not
            ' repeated per page and group bands do not split rows into groups, unlike DevExpress.
            Dim order As BandKind() = {BandKind.TopMargin, BandKind.ReportHeader, BandKind.PageHeader, BandKind.GroupHeader, BandKind.Detail, BandKind.GroupFooter, BandKind.ReportFooter, BandKind.PageFooter, BandKind.BottomMargin}
            For Each k As BandKind In order
                Dim kindBands = Bands.Where(Function(b) b.BandKind = k).ToList()
                If k = BandKind.GroupHeader Then kindBands = kindBands.OrderByDescending(Function(b) b.Level).ToList()
                For Each b As Band In kindBands
                    If k = BandKind.Detail Then
                        RenderDetail(b, doc)
                    ElseIf b.Visible AndAlso b.OnBeforePrint() AndAlso b.Visible Then
                        RenderControls(b.Controls, doc, Nothing)
                        b.OnAfterPrint()
                    End If
                Next
            Next
            OnAfterPrint()
        End Sub

        Private Sub RenderDetail(b As Band, doc As PlainDocument)
            Dim view As DataView = PlainDocument.ToDataView(DataSource, DataMember)
            ' The detail band repeats per row only when a data view exists and one of its direct
            ' controls has a binding, and otherwise prints once, whereas DevExpress prints the
            ' detail band once per record of its data source.
            If view Is Nothing OrElse Not b.Controls.Any(Function(c) c.ExpressionBindings.Count > 0 OrElse c.DataBindings.Count > 0) Then
                If b.Visible AndAlso b.OnBeforePrint() AndAlso b.Visible Then RenderControls(b.Controls, doc, Nothing)
                Return
            End If
            ' FilterString becomes a DataView row filter by dropping brackets and turning == into
            ' =, and a filter that throws leaves every row in, unlike DevExpress, which reads it
            ' as its own criteria language.
            If Not String.IsNullOrEmpty(FilterString) Then
                Try
                    view = New DataView(view.Table, FilterString.Replace("[", "").Replace("]", "").Replace("==", "="), "", DataViewRowState.CurrentRows)
                Catch
                End Try
            End If
            ' Each row becomes one text line of its controls' texts; nested controls are not
            ' printed and AfterPrint is not raised for the band or its controls here, unlike
            ' DevExpress.
            For Each row As DataRowView In view
                If b.Visible AndAlso b.OnBeforePrint() AndAlso b.Visible Then
                    Dim parts As New List(Of String)
                    For Each c As XRControl In b.Controls.OrderBy(Function(x) x.TopY).ThenBy(Function(x) x.LeftX)
                        If c.Visible AndAlso c.OnBeforePrint() AndAlso c.Visible Then
                            Dim t As String = c.PrintedText(row)
                            If Not String.IsNullOrEmpty(t) Then parts.Add(t)
                        End If
                    Next
                    doc.AddText(String.Join("   ", parts))
                End If
            Next
        End Sub

        ''' <summary>Prints visible controls top to bottom, left to right (after their BeforePrint).</summary>
        Friend Shared Sub RenderControls(controls As IEnumerable(Of XRControl), doc As PlainDocument, row As DataRowView)
            Dim list = controls.OrderBy(Function(x) x.TopY).ThenBy(Function(x) x.LeftX).ToList()
            Dim line As New List(Of String)
            Dim lineY As Single = Single.NaN
            Dim flush = Sub()
                            If line.Count > 0 Then doc.AddText(String.Join("   ", line))
                            line.Clear()
                        End Sub
            For Each c As XRControl In list
                If Not (c.Visible AndAlso c.OnBeforePrint() AndAlso c.Visible) Then Continue For
                ' Only labels and rich text without children share a line, joined when their tops
                ' are within 2 units, so the printout is plain lines of text rather than the
                ' positioned layout DevExpress produces.
                Dim simple As Boolean = (TypeOf c Is XRLabel OrElse TypeOf c Is XRRichText) AndAlso c.Controls.Count = 0
                If simple Then
                    If Single.IsNaN(lineY) OrElse Math.Abs(c.TopY - lineY) > 2 Then flush()
                    lineY = c.TopY
                    Dim t As String = c.PrintedText(row)
                    If Not String.IsNullOrEmpty(t) Then line.Add(t.Replace(vbCr, " ").Replace(vbLf, " ").Trim())
                Else
                    flush()
                    lineY = Single.NaN
                    c.Render(doc, row)
                End If
                c.OnAfterPrint()
            Next
            flush()
        End Sub

        Private Function Document() As PlainDocument
            If _doc Is Nothing Then CreateDocument()
            Return _doc
        End Function

        Public Sub ShowPreview()
            Document().ShowPreview(False)
        End Sub
        ''' <summary>
        ''' lookAndFeel is ignored in this stub, unlike DevExpress, which applies it to the preview
        ''' window.
        ''' </summary>
        Public Sub ShowPreview(lookAndFeel As Object)
            ShowPreview()
        End Sub
        Public Sub ShowPreviewDialog()
            Document().ShowPreview(True)
        End Sub
        ''' <summary>
        ''' This shows the plain preview, unlike DevExpress, which shows a ribbon-style preview.
        ''' </summary>
        Public Sub ShowRibbonPreview()
            ShowPreview()
        End Sub
        Public Sub ShowRibbonPreviewDialog()
            ShowPreviewDialog()
        End Sub
        Public Sub ExportToPdf(fileName As String)
            Document().WritePdf(fileName)
        End Sub
        Public Sub ExportToPdf(stream As Stream)
            Document().WritePdf(stream)
        End Sub
        ''' <summary>
        ''' options is ignored in this stub, unlike DevExpress, which applies the PDF export
        ''' options.
        ''' </summary>
        Public Sub ExportToPdf(stream As Stream, options As PdfExportOptions)
            Document().WritePdf(stream)
        End Sub
        Public Sub ExportToXlsx(fileName As String)
            Document().WriteXlsx(fileName)
        End Sub
        Public Sub ExportToXlsx(stream As Stream)
            Document().WriteXlsx(stream)
        End Sub
        ''' <summary>
        ''' options is ignored in this stub, unlike DevExpress, which applies the XLSX export
        ''' options.
        ''' </summary>
        Public Sub ExportToXlsx(stream As Stream, options As XlsxExportOptions)
            Document().WriteXlsx(stream)
        End Sub
    End Class

End Namespace
