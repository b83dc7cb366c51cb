' Declares the fields of a designer-generated DevExpress XtraReport: four rich-text controls, two
' group header bands and two private values, none of which are assigned here.
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class XtraReport_Cyritia2
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in other parts of this partial class bind to these controls through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents XrRichText22 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrRichText21 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrRichText23 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrRichText24 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents GroupHeaderMultiperiodosxRegion As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupHeaderGraficoCumplimiento_Valores As DevExpress.XtraReports.UI.GroupHeaderBand

#Region "Variables Globales"
    ''' <summary>
    ''' Holds DateTime.MinValue until some code assigns it.
    ''' </summary>
    Private v_fechaCorteReporte As DateTime

    ''' <summary>
    ''' Starts at zero until assigned.
    ''' </summary>
    Private mesestranscurridos As Integer



#End Region

End Class
