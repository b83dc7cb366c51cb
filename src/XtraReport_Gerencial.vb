' Declares a DevExpress report class: line, label and picture-box controls and two group header
' bands, each held in a WithEvents field, plus four private fields for a date, a period string, a
' query string and a DataTable. Being Partial, it compiles together with any other Partial
' declaration of the same class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class XtraReport_Gerencial
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Typed as the IContainer interface, so any container implementation can be stored here; it
    ''' stays Nothing until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls' events, and Friend access lets any
    ''' code in the same assembly read or replace them.
    ''' </summary>
    Friend WithEvents XrLine14 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine15 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine16 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine17 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel_cump_mes_SellOut As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel_plan_mes_SellOut As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_venta_mes_SellOut As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox2 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrPictureBox3 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLine18 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrPictureBox4 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrPictureBox5 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel_venta_mat_SellOut As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_plan_mat_SellOut As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox6 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel_cump_mat_SellOut As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_crec_mes_SellOut As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox7 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel_crec_mat_SellOut As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox8 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLine19 As DevExpress.XtraReports.UI.XRLine
    ''' <summary>
    ''' A GroupHeaderBand prints above each group of rows in the report's data, so the controls
    ''' placed in it repeat once per group.
    ''' </summary>
    Friend WithEvents GroupHeaderCabeceraSellOUT As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeaderCabeceraSellIN As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine21 As DevExpress.XtraReports.UI.XRLine

    ''' <summary>
    ''' Starts as the default Date value, while the two Strings and the DataTable below start as
    ''' Nothing, until something assigns them.
    ''' </summary>
    Private v_fechaCorteReporte As Date

    Private v_periodo As String

    Private v_query As String

    Private oDataTableTop5Productos As DataTable

End Class
