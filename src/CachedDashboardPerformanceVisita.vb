''' <summary>
''' CachedReport class used by CrystalReportViewer to access the cache.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedDashboardPerformanceVisita
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport
    ''' <summary>
    ''' A parameterless constructor lets the designer and the viewer create this component.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    ''' <summary>
    ''' This is always True. The setter discards any value, so callers cannot turn caching off.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return true
        End Get
        Set
        End Set
    End Property
    ''' <summary>
    ''' This is always False, and the setter ignores assignments.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return false
        End Get
        Set
        End Set
    End Property
    ''' <summary>
    ''' This always returns the library default timeout, and the setter ignores assignments.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property
    ''' <summary>
    ''' Every call creates a fresh DashboardPerformanceVisita and gives it this component's Site,
    ''' keeping the report in the same container.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim report As DashboardPerformanceVisita
        report = New DashboardPerformanceVisita
        report.Site = Me.Site
        Return report
    End Function
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        '
        ' The default cache key is the ToString representation of the request.
        '
        ' You can provide customized cache key using any information from the request object.
        ' E.g. you can check the following property:
        ' If an user logins with name and password to the database, you can check
        ' request.ConnectionInfo.UserID property.
        ' If you want to cache report per user, you will want to return key ToString + request.ConnectionInfo.UserID + ...
        '
        ' You can also check the following properties:
        ' request.ReportParameters
        ' If you want to cache report per parameter value combindation, you will want to
        ' check the report parameter values and then return a customized key.
        ' E.g. user picks a country, country name is a report parameter.
        ' To cache per country then, return key ToString + country.
        '
        ' request.LogonOnce is false only when report is configured to use different
        ' logon information than the one in the main report.
        ' E.g. a subreport could connect with different database user.
        '
        ' Also request.ConnectionInfo.ServerName and request.ConnectionInfo.DatabaseName
        ' tell you the actual database the report is using.
        '
        ' You also will want to consider using the GetCacheKey method on the report source
        ' object. Please see the documentation for this method.
        '
        Dim key As String
        ' Returning Nothing means no customized key, so the default key described above applies.
        key = Nothing
        Return key
    End Function
End Class
