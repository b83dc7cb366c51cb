' Plain stand-in for DevExpress (XtraPdfViewer.Bars): the designer's BeginInit/EndInit on the viewer's bar
' controller (nothing to defer here); not the vendor's product.
Imports System.ComponentModel

Namespace DevExpress.XtraPdfViewer.Bars
    Partial Public Class PdfBarController
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
