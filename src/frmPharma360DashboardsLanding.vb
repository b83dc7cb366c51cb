' Gives the landing dashboard form proportional resizing by handing the form to one shared
' RedimensionarP360 helper. The Load handler calls FindAllControls on the form once, and every
' Resize calls ResizeAllControls, so both calls go through the same helper instance. Both handlers
' discard any exception.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPrinting
Imports System.Drawing
Imports DevExpress.Utils.Svg
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraBars
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports Pharma360.Module_ClasesP360
Imports DevExpress.XtraGauges.Base
Imports DevExpress.XtraGauges.Core.Model
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports DevExpress.XtraCharts.Service
Imports Newtonsoft
Imports System.Net.Http
Imports System.Security.Cryptography
Imports Seguridad
Imports DevExpress.DataAccess.Native
Imports DevExpress.Data.Browsing.Design
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class frmPharma360DashboardsLanding

#Region "Pharma360DashboardsLanding - Eventos"

    ''' <summary>
    ''' One helper per form instance, shared by the Load and Resize handlers so that both calls act
    ''' on the same object.
    ''' </summary>
    Dim oRedimensionarP360 As Module_ClasesP360.RedimensionarP360 = New Module_ClasesP360.RedimensionarP360()

    Private Sub frmPharma360DashboardsLanding_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try
            ' Resize can fire while the form is still being built, before Load has run
            ' FindAllControls; any exception here is discarded so a resize never stops the form.
            oRedimensionarP360.ResizeAllControls(Me)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmPharma360DashboardsLanding_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Runs once per form load; if it throws, the exception is dropped and the form still
            ' opens.
            oRedimensionarP360.FindAllControls(Me)
        Catch ex As Exception
        End Try
    End Sub


#End Region


End Class
