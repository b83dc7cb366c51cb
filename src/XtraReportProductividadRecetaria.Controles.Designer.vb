Imports Pharma360
Namespace Global.Jalneren
Partial Class XtraReportProductividadRecetaria
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents XrfieldFactRotacion_CodPresentacion As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents XrfieldFactRotacion_CodDistribuidor As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents XrfieldFactRotacion_LINEA As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents XrfieldFactRotacion_PRODUCTO As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcRXParticipacionMes2 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcRXParticipacionMes3 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcRXParticipacionMes4 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcRXParticipacionMes5 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcRXParticipacionMes6 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcRXParticipacionMes7 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcRXParticipacionMes8 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcRXParticipacionMes9 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcRXParticipacionMes10 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcRXParticipacionMes11 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcRXParticipacionMes12 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents XrRichText18 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrRichTextSubtituloB2 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrRichText20 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrRichText19 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrPivotGrid_ProductividadRecetariaCampana As DevExpress.XtraReports.UI.XRPivotGrid
    Friend WithEvents fieldfechaord_ci As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents fieldanio_ci As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents fieldmes_ci As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents fieldcodcolab_ci As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents fieldmedico_ci As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents fieldprescripcionesMercadoMesInicial_ci As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents fieldprescripcionesq0_ci As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents fieldprescripcionesm0_ci As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents fieldparticipacionq0_ci As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcRXMercadoMesInicial_ci As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcRXLaboratorioMesInicial_ci As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcRXCumpMesInicial_ci As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents fieldparticipacionobjetivo_ci As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcPartRXMes_ci2 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcPartRXMes_ci3 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcPartRXMes_ci4 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcPartRXMes_ci5 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcPartRXMes_ci6 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcPartRXMes_ci7 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcPartRXMes_ci8 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcPartRXMes_ci9 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcPartRXMes_ci10 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcPartRXMes_ci11 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcPartRXMes_ci12 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcRXMes_ci2 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcRXMes_ci3 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcRXMes_ci4 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcRXMes_ci5 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcRXMes_ci6 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcRXMes_ci7 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcRXMes_ci8 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcRXMes_ci9 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcRXMes_ci10 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcRXMes_ci11 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents calcRXMes_ci12 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents XrRichTextSubtituloB1 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrRichText16 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrRichText15 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrPivotGridTendencias As DevExpress.XtraReports.UI.XRPivotGrid
    Friend WithEvents XrPivotGridField1 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents XrPivotGridField2 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents XrPivotGridField3 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents XrPivotGridField4 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents XrPivotGridField5 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
    Friend WithEvents XrPivotGridField6 As DevExpress.XtraReports.UI.PivotGrid.XRPivotGridField
End Class
End Namespace
