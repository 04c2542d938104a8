' Stand-in for SAP Crystal Reports runtime (renderer not rebuilt): CrystalDecisions.ReportSource, the cache interface the CachedCR_* classes implement.
Namespace CrystalDecisions.ReportSource

    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(request As CrystalDecisions.Shared.RequestContext) As String
    End Interface

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(6)
    End Class

End Namespace
