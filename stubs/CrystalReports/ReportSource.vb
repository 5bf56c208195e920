' Stand-in for Crystal Reports' report-source types (CrystalDecisions.ReportSource), which can't be
' had here: the interface a cached-report component implements. Nothing here caches reports.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Namespace ReportSource

    Public Interface ICachedReport
        Function GetCustomizedCacheKey(ByVal request As RequestContext) As String
        Function CreateReport() As ReportDocument
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
    End Interface

    Public NotInheritable Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromMinutes(10)
    End Class
End Namespace
