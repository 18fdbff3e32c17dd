' Stand-in for Crystal Reports (a renderer that can't be had here): the CrystalDecisions.ReportSource
' interface the typed report caches implement. Written from the program's own calls.

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Namespace Global.CrystalDecisions.ReportSource

    ''' <summary>
    ''' A component that hands out new instances of one typed report. Nothing in the stand-in caches them.
    ''' </summary>
    Public Interface ICachedReport
        Function CreateReport() As ReportDocument
        Function GetCustomizedCacheKey(ByVal request As RequestContext) As String
        Property IsCacheable() As Boolean
        Property ShareDBLogonInfo() As Boolean
        Property CacheTimeOut() As TimeSpan
    End Interface

End Namespace
