Imports System.Net.Http
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraReports.UI
Imports Seguridad.DatosUsuarios
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraEditors

Partial Public Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

End Class

<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>
Public Class Cachedrpt_IncentivoPreviewResumen
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As rpt_IncentivoPreviewResumen = New rpt_IncentivoPreviewResumen()
        ' The new report takes this component's site, so it lives in the same designer container.
        rpt.Site = Me.Site
        Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' Returning Nothing leaves the cache key to the engine's default, so all users share one
        ' cached copy per report type.
        Dim key As String = Nothing
        'The default cache key is produced by RAS. This is to generate your own value
        'The key is associated to the type of report. If you want to cache different copies of the same report
        'Return a value that is unique to the data you want to cache on
        ' For example, the name of current user
        Return key
    End Function

    ''' <summary>
    ''' The setter discards assigned values, so this report is always cacheable whatever a caller
    ''' sets.
    ''' </summary>
    Public Overridable Shadows Property IsCacheable As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set
        End Set
    End Property

    ''' <summary>
    ''' Always False, and assignments are ignored: cached copies do not share database logon
    ''' information.
    ''' </summary>
    Public Overridable Shadows Property ShareDBLogonInfo As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set
        End Set
    End Property
    Public Overridable Shadows Property CacheTimeOut As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' Assignments are ignored; the engine's default timeout always applies.
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property
End Class
