' Plain stand-in for DevExpress (DevExpress.XtraBars): tab form content container, not the vendor's product.
Imports System.Windows.Forms

Namespace DevExpress.XtraBars

    Public Class TabFormContentContainer
        Inherits Panel
    End Class

End Namespace
