' Stand-in for Excel (its automation object, ProgId Excel.Application): not the vendor's product.
' CreateObject("Excel.Application") under Mono makes this class from the assemblies beside the program.
' Workbooks.Open reads the workbook with ClosedXML (a missing file fails with its path) and records the
' path it opened and its sheets' names in Excel.log beside the program; nothing is shown.
Imports System.IO
Imports System.Runtime.InteropServices
Imports ClosedXML.Excel

Namespace Excel

    <ProgId("Excel.Application")>
    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks()
        Public Property Visible As Boolean
    End Class

    Public Class Workbooks
        Public Sub Open(Filename As String)
            ' The program names its files with Windows separators (Dashboards\name.xlsx).
            Dim ruta As String = Filename.Replace("\"c, Path.DirectorySeparatorChar)
            Using libro As New XLWorkbook(ruta)
                File.AppendAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Excel.log"),
                                   "Open " & ruta & ": " & String.Join(", ", libro.Worksheets.Select(Function(h) h.Name)) & Environment.NewLine)
            End Using
        End Sub
    End Class

End Namespace
