Partial Class XtraReportProductividadRecetaria
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
