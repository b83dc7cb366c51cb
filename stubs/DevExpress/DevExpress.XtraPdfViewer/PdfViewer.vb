' Plain stand-in for DevExpress (XtraPdfViewer): not the vendor's product.
' Shows the PDF it loads plainly: the text lines found in its content streams, page by page.
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Windows.Forms

Namespace DevExpress.XtraPdfViewer

    Public Enum PdfZoomMode
        Custom
        ActualSize
        PageLevel
        FitToWidth
        FitToVisible
    End Enum

    Public Enum PdfNavigationPaneVisibility
        [Default]
        Hidden
        Visible
        Expanded
    End Enum

    Public Class PdfViewer
        Inherits UserControl

        ''' <summary>
        ''' Pages are not drawn: the viewer only lists, page by page, the text lines found in each
        ''' page's content in this read-only box, unlike DevExpress, which renders the pages.
        ''' </summary>
        Private ReadOnly _text As New TextBox() With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill, .WordWrap = False}

        Public Sub New()
            Controls.Add(_text)
        End Sub

        ''' <summary>
        ''' ZoomMode and NavigationPaneInitialVisibility are only stored here and change nothing
        ''' that is shown.
        ''' </summary>
        Public Property ZoomMode As PdfZoomMode
        Public Property NavigationPaneInitialVisibility As PdfNavigationPaneVisibility
        Public Property MenuManager As Object
        Public Property DocumentFilePath As String
        Public ReadOnly Property PageCount As Integer
            Get
                Return _pages
            End Get
        End Property
        Private _pages As Integer

        Public Sub LoadDocument(fileName As String)
            DocumentFilePath = fileName
            Using s As New FileStream(fileName, FileMode.Open, FileAccess.Read)
                LoadDocument(s)
            End Using
        End Sub

        ''' <summary>Reads the PDF and lists the text shown on each page.</summary>
        Public Sub LoadDocument(stream As Stream)
            Dim ms As New MemoryStream()
            If stream.CanSeek Then stream.Position = 0
            stream.CopyTo(ms)
            ms.Position = 0
            Dim sb As New Text.StringBuilder()
            Try
                Using doc = PdfSharp.Pdf.IO.PdfReader.Open(ms, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import)
                    _pages = doc.PageCount
                    For i As Integer = 0 To doc.PageCount - 1
                        sb.AppendLine("--- " & (i + 1) & " / " & doc.PageCount & " ---")
                        For Each line In PageText(doc.Pages(i))
                            sb.AppendLine(line)
                        Next
                    Next
                End Using
            Catch ex As Exception
                sb.AppendLine(ex.Message)
            End Try
            _text.Text = sb.ToString()
        End Sub

        Private Shared Iterator Function PageText(page As PdfSharp.Pdf.PdfPage) As IEnumerable(Of String)
            Dim content = PdfSharp.Pdf.Content.ContentReader.ReadContent(page)
            Dim line As New Text.StringBuilder()
            For Each s In Strings(content, New Double() {Double.NaN})
                If s Is Nothing Then
                    If line.Length > 0 Then Yield line.ToString().Trim()
                    line.Clear()
                Else
                    line.Append(s)
                End If
            Next
            If line.Length > 0 Then Yield line.ToString().Trim()
        End Function

        Private Shared Function Number(o As PdfSharp.Pdf.Content.Objects.CObject) As Double
            If TypeOf o Is PdfSharp.Pdf.Content.Objects.CReal Then Return CType(o, PdfSharp.Pdf.Content.Objects.CReal).Value
            If TypeOf o Is PdfSharp.Pdf.Content.Objects.CInteger Then Return CType(o, PdfSharp.Pdf.Content.Objects.CInteger).Value
            Return 0
        End Function

        ''' <summary>Text strings of the content; Nothing where a new line starts, a tab between cells of a line.</summary>
        Private Shared Iterator Function Strings(obj As PdfSharp.Pdf.Content.Objects.CObject, lastY As Double()) As IEnumerable(Of String)
            Dim seq = TryCast(obj, PdfSharp.Pdf.Content.Objects.CSequence)
            If seq IsNot Nothing Then
                For Each o In seq
                    For Each s In Strings(o, lastY)
                        Yield s
                    Next
                Next
                Return
            End If
            Dim op = TryCast(obj, PdfSharp.Pdf.Content.Objects.COperator)
            If op IsNot Nothing Then
                Select Case op.OpCode.Name
                    Case "Tj", "TJ"
                        For Each s In Strings(op.Operands, lastY)
                            Yield s
                        Next
                    Case "Td", "TD", "Tm"
                        Dim y As Double = If(op.Operands.Count > 0, Number(op.Operands(op.Operands.Count - 1)), 0)
                        If op.OpCode.Name <> "Tm" Then y = If(Double.IsNaN(lastY(0)), 0, lastY(0)) + y
                        If Double.IsNaN(lastY(0)) OrElse Math.Abs(y - lastY(0)) > 0.5 Then Yield Nothing Else Yield vbTab
                        lastY(0) = y
                    Case "T*"
                        Yield Nothing
                End Select
                Return
            End If
            Dim str = TryCast(obj, PdfSharp.Pdf.Content.Objects.CString)
            If str IsNot Nothing Then Yield str.Value
        End Function
    End Class

End Namespace
