' Stands in for the report cache interface (CrystalDecisions.ReportSource) and the Shared option types.
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.ReportSource

    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function CreateReport() As ReportDocument
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String
    End Interface

    Public NotInheritable Class CachedReportConstants
        Private Sub New()
        End Sub
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(6)
    End Class

End Namespace

Namespace CrystalDecisions.Shared
    ''' <summary>
    ''' This class is empty here, while the real ExportOptions carries the export format and
    ''' destination settings.
    ''' </summary>
    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class
End Namespace
