' Stand-in for Crystal Reports (a renderer that can't be had here): the CrystalDecisions.Shared
' types the program names. Written from the program's own calls.

Namespace Global.CrystalDecisions.Shared

    ''' <summary>
    ''' Named only as the type of a toolbox bitmap attribute (ReportePresupuesto.vb); nothing is exported.
    ''' </summary>
    Public Class ExportOptions
    End Class

    ''' <summary>
    ''' Passed to ICachedReport.GetCustomizedCacheKey; carries nothing here.
    ''' </summary>
    Public Class RequestContext
    End Class

    Public NotInheritable Class CachedReportConstants
        ''' <summary>
        ''' How long a cached report lives when its class sets no time of its own.
        ''' </summary>
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromMinutes(2)
    End Class

End Namespace
