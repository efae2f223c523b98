' Stand-in for the Crystal Reports runtime for BimeVB: lays out no .rpt file;
' the viewer shows the report's data rows in a grid.

Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.ReportSource

    ''' <summary>A component that creates report instances for a report cache.</summary>
    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function CreateReport() As ReportDocument
        Function GetCustomizedCacheKey(request As RequestContext) As String
    End Interface

    ''' <summary>The request a cached report is looked up for.</summary>
    Public Class RequestContext
    End Class

    Public NotInheritable Class CachedReportConstants
        Private Sub New()
        End Sub

        ''' <summary>How long a cached report is kept when a report does not say otherwise.</summary>
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromMinutes(10)
    End Class

End Namespace
