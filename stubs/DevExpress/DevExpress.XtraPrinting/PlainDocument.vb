' Plain stand-in for DevExpress (XtraPrinting): not the vendor's product.
' PlainDocument is the shared content of a printout (header/footer lines, text and tables) that
' reports, printable links, grid and pivot exports (and the Crystal stand-in) write as PDF
' (PDFsharp), xlsx (ClosedXML) or show in a plain preview window.
Imports System.IO
Imports System.Windows.Forms
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf

Namespace DevExpress.XtraPrinting

    ''' <summary>A text line or a table of a plain printout.</summary>
    Public Class PlainBlock
        Public Property Text As String
        Public Property Headers As New List(Of String)
        Public Property Rows As New List(Of Object())
        ''' <summary>Leading columns that hold the row headers, printed again on each page a wide table continues on.</summary>
        Public Property RowHeaders As Integer
        Public ReadOnly Property IsTable As Boolean
            Get
                Return Text Is Nothing
            End Get
        End Property
    End Class

    ''' <summary>A table cell: its value (written to xlsx) and the text its control shows for it (printed).</summary>
    Public Class PlainCell
        Public Property Value As Object
        Public Property Text As String
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ''' <summary>Implemented by controls that hand their shown data to a printout.</summary>
    Public Interface IPlainPrintable
        Sub AddToDocument(doc As PlainDocument)
    End Interface

    ''' <summary>Font resolver for PDFsharp reading Debian's DejaVu fonts (or Windows' Arial).</summary>
    Public NotInheritable Class PlainFontResolver
        Implements IFontResolver

        Private Shared ReadOnly _lock As New Object()

        ''' <summary>Sets the PDFsharp font resolver once; safe to call many times.</summary>
        Public Shared Sub Ensure()
            SyncLock _lock
                If GlobalFontSettings.FontResolver Is Nothing Then
                    GlobalFontSettings.FontResolver = New PlainFontResolver()
                End If
            End SyncLock
        End Sub

        Private Shared Function FontFile(bold As Boolean) As String
            ' The fixed DejaVu path is tried first, then Arial in the Windows fonts folder. If
            ' neither exists, the DejaVu regular path is still returned.
            Dim dir As String = "/usr/share/fonts/truetype/dejavu/"
            Dim f As String = dir & If(bold, "DejaVuSans-Bold.ttf", "DejaVuSans.ttf")
            If File.Exists(f) Then Return f
            Dim win As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Fonts), If(bold, "arialbd.ttf", "arial.ttf"))
            If File.Exists(win) Then Return win
            Return dir & "DejaVuSans.ttf"
        End Function

        Public Function ResolveTypeface(familyName As String, isBold As Boolean, isItalic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
            ' The family name and italic flag are ignored. Every request resolves to one of two
            ' faces, PlainBold or PlainRegular, and GetFont maps each to a font file.
            Return New FontResolverInfo(If(isBold, "PlainBold", "PlainRegular"))
        End Function

        Public Function GetFont(faceName As String) As Byte() Implements IFontResolver.GetFont
            Return File.ReadAllBytes(FontFile(faceName = "PlainBold"))
        End Function
    End Class

    ''' <summary>Content of a printout, written plainly to PDF, xlsx, text or a preview window.</summary>
    Public Class PlainDocument
        Public Property Title As String = ""
        Public Property Landscape As Boolean
        ''' <summary>PDF metadata (author, subject, title) and xlsx sheet name, when given.</summary>
        Public Property Author As String
        Public Property Subject As String
        Public Property SheetName As String
        Public ReadOnly Property HeaderLines As New List(Of String)
        Public ReadOnly Property FooterLines As New List(Of String)
        Public ReadOnly Property Blocks As New List(Of PlainBlock)

        Public Sub AddText(text As String)
            If text Is Nothing Then text = ""
            Blocks.Add(New PlainBlock With {.Text = text})
        End Sub

        Public Function AddTable(headers As IEnumerable(Of String)) As PlainBlock
            Dim b As New PlainBlock()
            b.Headers.AddRange(headers)
            Blocks.Add(b)
            Return b
        End Function

        ''' <summary>Adds the rows of a DataTable, DataView, BindingSource or list as a table.</summary>
        Public Sub AddData(source As Object, Optional member As String = Nothing)
            Dim view As DataView = ToDataView(source, member)
            If view Is Nothing Then
                If TypeOf source Is IEnumerable AndAlso Not TypeOf source Is String Then
                    Dim b As PlainBlock = Nothing
                    For Each item As Object In CType(source, IEnumerable)
                        Dim props = System.ComponentModel.TypeDescriptor.GetProperties(item)
                        If b Is Nothing Then b = AddTable(props.Cast(Of System.ComponentModel.PropertyDescriptor).Select(Function(p) p.Name))
                        b.Rows.Add(props.Cast(Of System.ComponentModel.PropertyDescriptor).Select(Function(p) p.GetValue(item)).ToArray())
                    Next
                End If
                Return
            End If
            Dim t As PlainBlock = AddTable(view.Table.Columns.Cast(Of DataColumn).Select(Function(c) If(String.IsNullOrEmpty(c.Caption), c.ColumnName, c.Caption)))
            For Each rv As DataRowView In view
                t.Rows.Add(rv.Row.ItemArray)
            Next
        End Sub

        Public Shared Function ToDataView(source As Object, Optional member As String = Nothing) As DataView
            If TypeOf source Is BindingSource Then
                Dim bs As BindingSource = CType(source, BindingSource)
                If TypeOf bs.List Is DataView Then Return CType(bs.List, DataView)
                Return ToDataView(bs.DataSource, bs.DataMember)
            End If
            If TypeOf source Is DataView Then Return CType(source, DataView)
            If TypeOf source Is DataTable Then Return CType(source, DataTable).DefaultView
            If TypeOf source Is DataSet Then
                Dim ds As DataSet = CType(source, DataSet)
                If Not String.IsNullOrEmpty(member) AndAlso ds.Tables.Contains(member.Split("."c)(0)) Then Return ds.Tables(member.Split("."c)(0)).DefaultView
                If ds.Tables.Count > 0 Then Return ds.Tables(0).DefaultView
            End If
            Return Nothing
        End Function

        Public Shared Function Format(v As Object) As String
            If v Is Nothing OrElse v Is DBNull.Value Then Return ""
            ' Numbers use a fixed format with at most two decimals, grouped by the current
            ' culture: 1234.567 gives "1,234.57" under an English culture. A Date at midnight
            ' shows only its date.
            If TypeOf v Is Decimal OrElse TypeOf v Is Double OrElse TypeOf v Is Single Then Return CDbl(v).ToString("#,##0.##")
            If TypeOf v Is Date Then
                Dim d As Date = CDate(v)
                Return If(d.TimeOfDay = TimeSpan.Zero, d.ToShortDateString(), d.ToString())
            End If
            Return v.ToString()
        End Function

        ''' <summary>The printout as plain text (tab-separated tables).</summary>
        Public Function ToText() As String
            Dim sb As New Text.StringBuilder()
            For Each h As String In HeaderLines : sb.AppendLine(h) : Next
            If Not String.IsNullOrEmpty(Title) Then sb.AppendLine(Title)
            For Each b As PlainBlock In Blocks
                If Not b.IsTable Then
                    sb.AppendLine(b.Text)
                Else
                    sb.AppendLine(String.Join(vbTab, b.Headers))
                    For Each r As Object() In b.Rows
                        sb.AppendLine(String.Join(vbTab, r.Select(Function(x) Format(x))))
                    Next
                End If
            Next
            For Each f As String In FooterLines : sb.AppendLine(f) : Next
            Return sb.ToString()
        End Function

        Public Sub WritePdf(fileName As String)
            Using fs As New FileStream(fileName, FileMode.Create, FileAccess.Write)
                WritePdf(fs)
            End Using
        End Sub

        ''' <summary>Writes the printout as a PDF; the stream stays open at its end.</summary>
        Public Sub WritePdf(stream As Stream)
            PlainFontResolver.Ensure()
            Dim pdf As New PdfDocument()
            pdf.Info.Title = If(Title, "")
            If Not String.IsNullOrEmpty(Author) Then pdf.Info.Author = Author
            If Not String.IsNullOrEmpty(Subject) Then pdf.Info.Subject = Subject
            ' WinAnsi text and no compression keep the written text readable by plain tools.
            pdf.Options.NoCompression = True
            Dim ansi As New XPdfFontOptions(PdfFontEncoding.WinAnsi)
            Dim font As New XFont("Plain", 8, XFontStyleEx.Regular, ansi)
            Dim bold As New XFont("Plain", 8, XFontStyleEx.Bold, ansi)
            Dim lineH As Double = 11
            Dim margin As Double = 36
            Dim page As PdfPage = Nothing
            Dim g As XGraphics = Nothing
            Dim y As Double = 0
            Dim pageNo As Integer = 0
            Dim width As Double = 0
            Dim newPage = Sub()
                              If g IsNot Nothing Then g.Dispose()
                              page = pdf.AddPage()
                              ' Pages are always A4 in points (595 by 842), with the sides swapped
                              ' for landscape. The margin (36) and line height (11) are fixed too,
                              ' which leaves 523 points of width on a portrait page.
                              page.Width = XUnit.FromPoint(If(Landscape, 842, 595))
                              page.Height = XUnit.FromPoint(If(Landscape, 595, 842))
                              g = XGraphics.FromPdfPage(page)
                              pageNo += 1
                              width = page.Width.Point - 2 * margin
                              y = margin
                              For Each h As String In HeaderLines
                                  g.DrawString(Fit(g, h, bold, width), bold, XBrushes.Black, margin, y + 8) : y += lineH
                              Next
                              Dim fy As Double = page.Height.Point - margin - FooterLines.Count * lineH
                              For Each f As String In FooterLines
                                  g.DrawString(Fit(g, f, font, width), font, XBrushes.Black, margin, fy + 8) : fy += lineH
                              Next
                              g.DrawString(pageNo.ToString(), font, XBrushes.Gray, page.Width.Point - margin - 20, page.Height.Point - margin / 2)
                              y += lineH / 2
                          End Sub
            Dim bottom = Function() page.Height.Point - margin - (FooterLines.Count + 1) * lineH
            newPage()
            If Not String.IsNullOrEmpty(Title) Then
                g.DrawString(Fit(g, Title, bold, width), bold, XBrushes.Black, margin, y + 8) : y += lineH * 1.5
            End If
            For Each b As PlainBlock In Blocks
                If Not b.IsTable Then
                    For Each part As String In b.Text.Replace(vbCr, "").Split(ChrW(10))
                        If y + lineH > bottom() Then newPage()
                        g.DrawString(Fit(g, part, font, width), font, XBrushes.Black, margin, y + 8) : y += lineH
                    Next
                    Continue For
                End If
                Dim n As Integer = Math.Max(1, b.Headers.Count)
                ' Headers of pivot columns ("2031 | Marzo | Ventas") print one value a line, as the pivot's header rows.
                Dim heads = b.Headers.Select(Function(h) If(h, "").Split({" | "}, StringSplitOptions.None)).ToList()
                Dim depth As Integer = heads.Select(Function(h) h.Length).DefaultIfEmpty(1).Max()
                Dim lines As New List(Of IList(Of String))(Enumerable.Range(0, depth).Select(Function(d) CType(heads.Select(Function(h) If(d < h.Length, h(d), "")).ToList(), IList(Of String))))
                lines.AddRange(b.Rows.Select(Function(r) CType(r.Select(Function(x) Format(x)).ToList(), IList(Of String))))
                ' Each column as wide as its texts; in a table wider than the page the columns that don't fit continue
                ' on the following pages, after the row headers again.
                Dim need(n - 1) As Double
                For Each l In lines
                    ' Each column is measured in the bold font plus 3 points and capped at the
                    ' printable width, so one long value can't make a column wider than a page.
                    For i As Integer = 0 To Math.Min(n, l.Count) - 1 : need(i) = Math.Min(width, Math.Max(need(i), g.MeasureString(If(l(i), ""), bold).Width + 3)) : Next
                Next
                Dim fits As Boolean = need.Sum() <= width
                Dim k As Integer = Math.Min(b.RowHeaders, n)
                Dim parts As New List(Of List(Of Integer)) From {Enumerable.Range(0, k).ToList()}
                For i As Integer = k To n - 1
                    If Not fits AndAlso parts.Last().Count > k AndAlso parts.Last().Sum(Function(j) need(j)) + need(i) > width Then parts.Add(Enumerable.Range(0, k).ToList())
                    parts.Last().Add(i)
                Next
                For Each part In parts
                    If part IsNot parts(0) Then newPage()
                    For Each l In lines
                        If y + lineH > bottom() Then newPage()
                        Dim x As Double = margin, f As XFont = If(lines.IndexOf(l) < depth, bold, font)
                        For Each i In part
                            If i < l.Count Then g.DrawString(Fit(g, l(i), f, need(i) - 3), f, XBrushes.Black, x, y + 8)
                            x += need(i)
                        Next
                        y += lineH
                    Next
                Next
                y += lineH / 2
            Next
            g.Dispose()
            pdf.Save(stream, False)
        End Sub

        Private Shared Function Fit(g As XGraphics, s As String, f As XFont, w As Double) As String
            If s Is Nothing Then Return ""
            s = s.Replace(vbTab, " ")
            If g.MeasureString(s, f).Width <= w Then Return s
            Do While s.Length > 1 AndAlso g.MeasureString(s & "…", f).Width > w
                s = s.Substring(0, s.Length - 1)
            Loop
            Return s & "…"
        End Function

        Public Sub WriteXlsx(fileName As String)
            Using fs As New FileStream(fileName, FileMode.Create, FileAccess.ReadWrite)
                WriteXlsx(fs)
            End Using
        End Sub

        ''' <summary>Writes the printout to one worksheet through ClosedXML.</summary>
        Public Sub WriteXlsx(stream As Stream)
            Using wb As New ClosedXML.Excel.XLWorkbook()
                ' The sheet name defaults to Hoja1. Characters Excel forbids in sheet names become
                ' spaces, and the name is cut to Excel's 31-character limit.
                Dim name As String = If(String.IsNullOrEmpty(SheetName), "Hoja1", SheetName)
                For Each ch As Char In ":\/?*[]"
                    name = name.Replace(ch, " "c)
                Next
                If name.Length > 31 Then name = name.Substring(0, 31)
                Dim ws = wb.Worksheets.Add(name)
                Dim r As Integer = 1
                For Each h As String In HeaderLines : ws.Cell(r, 1).Value = h : r += 1 : Next
                If Not String.IsNullOrEmpty(Title) Then ws.Cell(r, 1).Value = Title : r += 1
                For Each b As PlainBlock In Blocks
                    If Not b.IsTable Then
                        ws.Cell(r, 1).Value = b.Text : r += 1
                        Continue For
                    End If
                    For i As Integer = 0 To b.Headers.Count - 1
                        ws.Cell(r, i + 1).Value = b.Headers(i)
                        ws.Cell(r, i + 1).Style.Font.Bold = True
                    Next
                    r += 1
                    For Each row As Object() In b.Rows
                        For i As Integer = 0 To row.Length - 1
                            SetCell(ws.Cell(r, i + 1), row(i))
                        Next
                        r += 1
                    Next
                    r += 1
                Next
                For Each f As String In FooterLines : ws.Cell(r, 1).Value = f : r += 1 : Next
                wb.SaveAs(stream)
            End Using
        End Sub

        Public Shared Sub SetCell(c As ClosedXML.Excel.IXLCell, v As Object)
            If TypeOf v Is PlainCell Then v = CType(v, PlainCell).Value
            If v Is Nothing OrElse v Is DBNull.Value Then
                c.Value = ClosedXML.Excel.Blank.Value
            ElseIf TypeOf v Is Boolean Then
                c.Value = CBool(v)
            ElseIf TypeOf v Is Date Then
                c.Value = CDate(v)
            ElseIf TypeOf v Is TimeSpan Then
                c.Value = CType(v, TimeSpan)
            ElseIf TypeOf v Is String OrElse TypeOf v Is Char Then
                c.Value = v.ToString()
            ElseIf IsNumeric(v) AndAlso Not TypeOf v Is String Then
                c.Value = CDbl(v)
            Else
                c.Value = v.ToString()
            End If
        End Sub

        Public Sub WriteText(stream As Stream, Optional separator As String = vbTab)
            Dim bytes = Text.Encoding.UTF8.GetBytes(ToText().Replace(vbTab, separator))
            stream.Write(bytes, 0, bytes.Length)
        End Sub

        ''' <summary>Shows the printout in a plain window (modal when asked).</summary>
        Public Sub ShowPreview(Optional modal As Boolean = False)
            Dim f As New Form() With {.Text = If(String.IsNullOrEmpty(Title), "Vista previa", Title), .Width = 900, .Height = 650, .StartPosition = FormStartPosition.CenterScreen}
            Dim tb As New TextBox() With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .Dock = DockStyle.Fill, .Font = New System.Drawing.Font(System.Drawing.FontFamily.GenericMonospace, 9)}
            tb.Text = ToAlignedText()
            f.Controls.Add(tb)
            AddHandler f.Shown, Sub() tb.Select(0, 0)
            If modal Then f.ShowDialog() Else f.Show()
        End Sub

        ''' <summary>Text with table columns padded to their widest value.</summary>
        Public Function ToAlignedText() As String
            Dim sb As New Text.StringBuilder()
            For Each h As String In HeaderLines : sb.AppendLine(h) : Next
            If Not String.IsNullOrEmpty(Title) Then sb.AppendLine(Title)
            For Each b As PlainBlock In Blocks
                If Not b.IsTable Then sb.AppendLine(b.Text) : Continue For
                Dim rows As New List(Of String()) From {b.Headers.ToArray()}
                rows.AddRange(b.Rows.Select(Function(r) r.Select(Function(x) Format(x)).ToArray()))
                Dim n As Integer = rows.Max(Function(r) r.Length)
                Dim w(n - 1) As Integer
                For Each r In rows
                    ' A column is padded to at most 40 characters. A longer value is not cut: it
                    ' pushes the later columns of its own row to the right.
                    For i As Integer = 0 To r.Length - 1 : w(i) = Math.Max(w(i), Math.Min(40, If(r(i), "").Length)) : Next
                Next
                For Each r In rows
                    sb.AppendLine(String.Join("  ", r.Select(Function(s, i) If(s, "").PadRight(w(i)))).TrimEnd())
                Next
                sb.AppendLine()
            Next
            For Each f As String In FooterLines : sb.AppendLine(f) : Next
            ' Every line end becomes CRLF so that the multiline TextBox shows each line break.
            Return sb.ToString().Replace(vbCr & vbLf, vbLf).Replace(vbLf, vbCrLf)
        End Function
    End Class

End Namespace
