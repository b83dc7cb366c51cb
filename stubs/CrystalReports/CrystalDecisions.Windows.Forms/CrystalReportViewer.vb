' Stand-in for Crystal Reports (CrystalDecisions.Windows.Forms): not the vendor's product.
' The viewer shows its report's title, parameter values and data as plain text.

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Private ReadOnly _texto As New System.Windows.Forms.TextBox() With {.Multiline = True, .ReadOnly = True, .WordWrap = False,
            .ScrollBars = System.Windows.Forms.ScrollBars.Both, .Dock = System.Windows.Forms.DockStyle.Fill,
            .Font = New System.Drawing.Font(System.Drawing.FontFamily.GenericMonospace, 9)}
        Private _reportSource As Object

        Public Sub New()
            Controls.Add(_texto)
        End Sub

        Private _liberando As Boolean

        ' Disposes once, as a Windows Forms control does on .NET: the viewer form disposes the viewer again from its
        ' Disposed handler.
        Protected Overrides Sub Dispose(disposing As Boolean)
            If _liberando Then Return
            _liberando = True
            MyBase.Dispose(disposing)
        End Sub

        Public Property ActiveViewIndex As Integer

        ''' <summary>The ReportDocument shown.</summary>
        Public Property ReportSource As Object
            Get
                Return _reportSource
            End Get
            Set(value As Object)
                _reportSource = value
                RefreshReport()
            End Set
        End Property

        Public Sub RefreshReport()
            Dim doc = TryCast(_reportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            _texto.Text = If(doc Is Nothing, "", doc.ToDocument().ToAlignedText())
        End Sub
    End Class

End Namespace
