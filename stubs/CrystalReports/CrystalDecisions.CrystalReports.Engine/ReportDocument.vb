' Stand-in for Crystal Reports (CrystalDecisions.CrystalReports.Engine): not the vendor's product.
' A report here prints the data set on it (SetDataSource) and its parameter values, through the
' DevExpress stand-in's PlainDocument (PDF export, plain viewer). Crystal's own .rpt format is not read: Load
' reads this stand-in's plain report file (its first line FormatoArchivo, its second the report's name); a missing
' file raises FileNotFoundException, any other file an Exception.
Imports System.IO
Imports CrystalDecisions.Shared
Imports DevExpress.XtraPrinting

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        ''' <summary>The first line of a report file of this stand-in.</summary>
        Private Const FormatoArchivo As String = "Crystal Reports stand-in report"

        Private _data As Object
        Private _nombre As String
        Private ReadOnly _parametros As New List(Of KeyValuePair(Of String, Object))
        Private ReadOnly _database As New Database()
        Private ReadOnly _definition As New ReportDefinition()

        Public Sub New()
        End Sub

        Public Overridable Sub Load(filename As String)
            ' The program names its reports with Windows separators (Reportes\name.rpt).
            Dim ruta As String = filename.Replace("\"c, Path.DirectorySeparatorChar)
            If Not File.Exists(ruta) Then
                Throw New FileNotFoundException("Load report failed: file not found.", filename)
            End If
            Dim lineas = File.ReadAllLines(ruta)
            If lineas.Length < 2 OrElse lineas(0).Trim() <> FormatoArchivo Then Throw New Exception("Load report failed: " & filename & " is not a report file of this stand-in.")
            _nombre = lineas(1).Trim()
        End Sub

        ''' <summary>The data the report prints: a DataSet (each table), DataTable, DataView or list.</summary>
        Public Sub SetDataSource(dataSource As Object)
            _data = dataSource
            _database.Tables.Clear()
            If TypeOf dataSource Is DataSet Then
                For Each dt As DataTable In CType(dataSource, DataSet).Tables
                    _database.Tables.Add(New Table())
                Next
            ElseIf dataSource IsNot Nothing Then
                _database.Tables.Add(New Table())
            End If
        End Sub

        Public Sub SetParameterValue(name As String, val As Object)
            If String.IsNullOrEmpty(name) Then Throw New ArgumentException("Invalid parameter name.", NameOf(name))
            Dim i As Integer = _parametros.FindIndex(Function(p) String.Equals(p.Key, name, StringComparison.OrdinalIgnoreCase))
            Dim par As New KeyValuePair(Of String, Object)(name, val)
            If i >= 0 Then _parametros(i) = par Else _parametros.Add(par)
        End Sub

        Public ReadOnly Property Database As Database
            Get
                Return _database
            End Get
        End Property

        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                Return _definition
            End Get
        End Property

        Public Function ExportToStream(formatType As ExportFormatType) As Stream
            Dim ms As New MemoryStream()
            ToDocument().WritePdf(ms)
            ms.Position = 0
            Return ms
        End Function

        ''' <summary>Releases the data and parameter values set on the report.</summary>
        Public Sub Close()
            _data = Nothing
            _parametros.Clear()
            _database.Tables.Clear()
        End Sub

        Friend Overridable ReadOnly Property Titulo As String
            Get
                Return If(_nombre, Me.GetType().Name)
            End Get
        End Property

        ''' <summary>What the report prints: its title, parameter values and data.</summary>
        Friend Function ToDocument() As PlainDocument
            Dim doc As New PlainDocument() With {.Title = Titulo}
            For Each p In _parametros
                doc.AddText(p.Key & ": " & PlainDocument.Format(p.Value))
            Next
            If TypeOf _data Is DataSet Then
                For Each dt As DataTable In CType(_data, DataSet).Tables
                    If CType(_data, DataSet).Tables.Count > 1 Then doc.AddText(dt.TableName)
                    doc.AddData(dt)
                Next
            ElseIf _data IsNot Nothing Then
                doc.AddData(_data)
            End If
            ' Wide tables print across the page.
            doc.Landscape = doc.Blocks.Any(Function(b) b.Headers.Count > 8)
            Return doc
        End Function
    End Class

    ''' <summary>Base of the program's report classes; ResourceName names the report.</summary>
    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String

        Friend Overrides ReadOnly Property Titulo As String
            Get
                If String.IsNullOrEmpty(ResourceName) Then Return MyBase.Titulo
                Return Path.GetFileNameWithoutExtension(ResourceName)
            End Get
        End Property
    End Class

    Public Class Database
        Public ReadOnly Property Tables As New Tables()
    End Class

    Public Class Tables
        Inherits System.Collections.ObjectModel.Collection(Of Table)
    End Class

    ''' <summary>A table of the report's data; its logon is kept as applied.</summary>
    Public Class Table
        Private _logOn As New TableLogOnInfo()

        ''' <summary>A copy: changes take effect through ApplyLogOnInfo.</summary>
        Public ReadOnly Property LogOnInfo As TableLogOnInfo
            Get
                Dim c As ConnectionInfo = _logOn.ConnectionInfo
                Return New TableLogOnInfo() With {.ConnectionInfo = New ConnectionInfo() With {.ServerName = c.ServerName, .DatabaseName = c.DatabaseName, .UserID = c.UserID, .Password = c.Password, .AllowCustomConnection = c.AllowCustomConnection}}
            End Get
        End Property

        Public Sub ApplyLogOnInfo(logonInfo As TableLogOnInfo)
            If logonInfo Is Nothing Then Throw New ArgumentNullException(NameOf(logonInfo))
            _logOn = logonInfo
        End Sub
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property ReportObjects As New ReportObjects()
    End Class

    ''' <summary>The objects of a report's layout; empty, as no .rpt layout is read.</summary>
    Public Class ReportObjects
        Inherits System.Collections.ObjectModel.Collection(Of ReportObject)
    End Class

    Public MustInherit Class ReportObject
        Public MustOverride ReadOnly Property Kind As ReportObjectKind
    End Class

    Public Class SubreportObject
        Inherits ReportObject

        Private ReadOnly _subreport As ReportDocument

        Friend Sub New(name As String, subreport As ReportDocument)
            SubreportName = name
            _subreport = subreport
        End Sub

        Public Overrides ReadOnly Property Kind As ReportObjectKind
            Get
                Return ReportObjectKind.SubreportObject
            End Get
        End Property

        Public ReadOnly Property SubreportName As String

        Public Function OpenSubreport(subreportName As String) As ReportDocument
            If Not String.Equals(subreportName, Me.SubreportName, StringComparison.OrdinalIgnoreCase) Then
                Throw New ArgumentException("Invalid subreport name.", NameOf(subreportName))
            End If
            Return _subreport
        End Function
    End Class

End Namespace
