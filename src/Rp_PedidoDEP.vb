' Partial DevExpress XtraReport class whose constructor only calls InitializeComponent.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI

Partial Public Class Rp_PedidoDEP
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
