' Wraps the report class rpt_IncentivoPreviewResumenModeloNORREFEN_MDO as a component that callers
' reach through ICachedReport, both to build new report instances and to read fixed caching
' settings.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine

<ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")> _
Public Class Cachedrpt_IncentivoPreviewResumenModeloNORREFEN_MDO
    Inherits System.ComponentModel.Component
    Implements ICachedReport

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim document As rpt_IncentivoPreviewResumenModeloNORREFEN_MDO
        document = New rpt_IncentivoPreviewResumenModeloNORREFEN_MDO
        ' Gives the new report this wrapper's component site, so whatever container hosts the
        ' wrapper also hosts the report.
        CType(document, ReportDocument).Site = Me.Site
        Return document
    End Function


    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        ' Nothing is returned for every request, so no request-specific cache key is supplied.
        Dim key As String = Nothing
        ' The key is used to cache the report in the server's memory.
        Return key
    End Function


    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As System.TimeSpan)
        End Set
    End Property


    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property


    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            ' Always False, whatever is assigned, so database logon information is not shared.
            Return False
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property
End Class
