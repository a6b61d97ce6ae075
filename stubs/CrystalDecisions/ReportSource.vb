' Stands in for Crystal Reports' report sources (CrystalDecisions.ReportSource): the interface a
' cacheable report component implements. Nothing here caches: CreateReport makes a new report.
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.ReportSource

    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function CreateReport() As ReportDocument
        Function GetCustomizedCacheKey(request As RequestContext) As String
    End Interface

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromMinutes(10)
    End Class

    ''' <summary>The request a cached report is asked for under.</summary>
    Public Class RequestContext
    End Class
End Namespace
