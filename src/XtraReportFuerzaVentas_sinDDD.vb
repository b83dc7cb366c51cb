Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPivotGrid
Imports DevExpress.Utils
Imports DevExpress.XtraCharts
Imports DevExpress.DataAccess
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class XtraReportFuerzaVentas_sinDDD
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets other code in this assembly reach these controls, and assigning a
    ''' different control to one of these fields moves any Handles-clause event wiring to that new
    ''' instance.
    ''' </summary>
    Friend WithEvents XrLabelInfo2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelInfo1 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The _mat members come in label and picture box pairs that share a suffix (cump, plan,
    ''' venta), so when renaming one member of a pair, keep its partner's name matching.
    ''' </summary>
    Friend WithEvents XrLabel_cump_mat As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox_cump_mat As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel_plan_mat As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_venta_mat As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox_venta_mat As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrPictureBox_plan_mat As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLine7 As DevExpress.XtraReports.UI.XRLine
    ''' <summary>
    ''' The _mes members use the same three suffixes as the _mat group above, giving two parallel
    ''' sets of label and picture box controls.
    ''' </summary>
    Friend WithEvents XrPictureBox_plan_mes As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrPictureBox_venta_mes As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel_venta_mes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_plan_mes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox_cump_mes As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel_cump_mes As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' XRLine controls only draw a line and carry no data, so the numbers in these names say
    ''' nothing about where each line sits or in what order it is drawn.
    ''' </summary>
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine9 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine8 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine10 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel

#Region "Declaream las variables DataSet de cada consulta que vamos a usar"

    ''' <summary>
    ''' A Date is a value type, so until something assigns it this holds Date.MinValue (1 January of
    ''' year 1), never Nothing. Code that filters or prints by the cut-off must set it first, or the
    ''' earliest possible date is used.
    ''' </summary>
    Private v_fechaCorteReporte As Date

#End Region

End Class
