Partial Class XtraReportFuerzaVentas
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
