' Plain stand-in for DevExpress (XtraPrinting.Preview): not the vendor's product.
' Shows what its document source (a report or a printable link) prints, as plain text.
Imports System.Windows.Forms

Namespace DevExpress.XtraPrinting.Preview

    Public Class DocumentViewer
        Inherits UserControl

        Private ReadOnly _text As New TextBox() With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill, .WordWrap = False, .Font = New System.Drawing.Font(System.Drawing.FontFamily.GenericMonospace, 9)}
        Private _source As Object

        Public Sub New()
            Controls.Add(_text)
        End Sub

        ''' <summary>
        ''' In this stub IsMetric and MenuManager are only stored and nothing reads them, while
        ''' DevExpress uses them for measurement units and for the viewer's menus.
        ''' </summary>
        Public Property IsMetric As Boolean
        Public Property MenuManager As Object

        Public Property DocumentSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                _source = value
                _text.Text = ""
                Dim doc As PlainDocument = Nothing
                Dim rep = TryCast(value, Global.DevExpress.XtraReports.UI.XtraReport)
                If rep IsNot Nothing Then
                    rep.CreateDocument()
                    doc = rep.PrintingSystem.Document
                End If
                Dim link = TryCast(value, PrintableComponentLink)
                If link IsNot Nothing Then
                    link.CreateDocument()
                    doc = link.PrintingSystemBase.Document
                End If
                Dim ps = TryCast(value, PrintingSystem)
                If ps IsNot Nothing Then doc = ps.Document
                If doc IsNot Nothing Then _text.Text = doc.ToAlignedText()
            End Set
        End Property
    End Class

End Namespace
