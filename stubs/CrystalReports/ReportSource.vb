' Stand-in for Crystal Reports, written for this project: the CrystalDecisions.ReportSource types
' that Cacheddaywisestockreport.vb implements and reads. No caching is done by the stand-in.

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.ReportSource

    ''' <summary>
    ''' A component that can hand out a report instance (Cacheddaywisestockreport implements it).
    ''' </summary>
    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function CreateReport() As ReportDocument
        Function GetCustomizedCacheKey(request As RequestContext) As String
    End Interface

    Public Class CachedReportConstants
        ''' <summary>
        ''' Time a cached report is kept when the report gives no time of its own. The stand-in
        ''' caches nothing; the value (six hours) is this project's choice.
        ''' </summary>
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(6)
    End Class

End Namespace
