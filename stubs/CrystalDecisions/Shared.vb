' Stand-in for the report engine's shared types and report cache interface (Crystal Reports), written
' from the program's calls; it is not the vendor's code.

Namespace CrystalDecisions.Shared

    Public Enum ExportFormatType
        PortableDocFormat
    End Enum

    ''' <summary>Named by the report classes' toolbox attribute only.</summary>
    Public Class ExportOptions
    End Class

    Public Interface IParameterField
        Property Name() As String
        Property Value() As Object
    End Interface

    Public Class RequestContext
    End Class

End Namespace

Namespace CrystalDecisions.ReportSource

    Public Interface ICachedReport
        Property IsCacheable() As Boolean
        Property ShareDBLogonInfo() As Boolean
        Property CacheTimeOut() As TimeSpan
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String
    End Interface

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromMinutes(10)
    End Class

End Namespace
