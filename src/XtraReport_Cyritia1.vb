' Declares the controls of a DevExpress XtraReport partial class. It holds rich-text blocks, rule
' lines, plain labels, and label-plus-picture pairs grouped by the suffixes _mes and _mat. It also
' holds four class-level values for a cut-off date, a period, a region and query text. Every
' control field is Friend WithEvents, so code in the same assembly can set text and images on
' them. Any handler written with a Handles clause follows the field whenever it is reassigned.
' Each field stays Nothing until an instance is assigned to it.
Imports System.Windows.Forms
Imports DevExpress.XtraRichEdit.Forms
Imports DevExpress.XtraCharts
Imports DevExpress.Utils.Spreadsheet
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils.Menu
Imports DevExpress.DXperience.Demos
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPivotGrid.Data
Imports DevExpress.Utils
Imports System.Drawing
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraEditors.Filtering.Templates
Imports DevExpress.Xpo.DB.Helpers

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class XtraReport_Cyritia1
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are Friend, other code in the assembly reaches them by name, so
    ''' renaming one breaks those references and any Handles clause that names it.
    ''' </summary>
    Friend WithEvents XrRichText8 As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrRichTextTrademarkGalteria As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents XrLine20 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine10 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine11 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine12 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine13 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine14 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine15 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine16 As DevExpress.XtraReports.UI.XRLine
    ''' <summary>
    ''' Each metric in the _mes group pairs an XRLabel with an XRPictureBox of the same suffix
    ''' (cump, plan, venta, and crec further down), so keep a pair's names aligned when adding or
    ''' changing a metric.
    ''' </summary>
    Friend WithEvents XrLabel_cump_mes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox_cump_mes As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel_plan_mes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_venta_mes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox_venta_mes As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrPictureBox_plan_mes As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLine17 As DevExpress.XtraReports.UI.XRLine
    ''' <summary>
    ''' The _mat group mirrors the _mes group member for member, with its crec pair declared
    ''' separately below.
    ''' </summary>
    Friend WithEvents XrPictureBox_plan_mat As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrPictureBox_venta_mat As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel_venta_mat As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_plan_mat As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox_cump_mat As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel_cump_mat As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The XrLabelInfo labels are numbered 1 to 8 but declared out of order, so the number, not the
    ''' position here, identifies each one.
    ''' </summary>
    Friend WithEvents XrLabelInfo1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelInfo2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelInfo5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelInfo6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelInfo3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelInfo7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelInfo4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_crec_mes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox_crec_mes As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabelInfo8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_crec_mat As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox_crec_mat As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLine7 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine

#Region "DEFINICION DE VARIABLES PARAMETROS"

    ''' <summary>
    ''' Class-level Dim fields are Private to this class. Until assigned, the date holds
    ''' DateTime.MinValue and the three strings hold Nothing, so any reader must allow for those
    ''' defaults.
    ''' </summary>
    Dim v_fechaCorteReporte As DateTime
    Dim v_periodo As String
    Dim v_region As String
    Dim v_query As String


#End Region

End Class
