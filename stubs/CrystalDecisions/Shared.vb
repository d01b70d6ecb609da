' STAND-IN for the Crystal Reports runtime (see Engine.vb): the CrystalDecisions.Shared and
' CrystalDecisions.ReportSource types the suite names.
Namespace CrystalDecisions.Shared

    ''' <summary>Margins in twips.</summary>
    Public Structure PageMargins
        Public topMargin As Integer
        Public leftMargin As Integer
        Public bottomMargin As Integer
        Public rightMargin As Integer
    End Structure

    Public Enum PaperSize
        DefaultPaperSize = 0
        PaperA4 = 9
    End Enum

    Public Enum PaperOrientation
        DefaultPaperOrientation = 0
        Portrait = 1
        Landscape = 2
    End Enum

    ''' <summary>The suite sets it from a printer tray's RawKind number, which needs no name here.</summary>
    Public Enum PaperSource
        Auto = 7
    End Enum

    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

    Public Class ReportPageRequestContext
        Inherits RequestContext
    End Class

End Namespace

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
