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
        PaperA3 = 8
        PaperA4 = 9
        PaperA5 = 11
        PaperB4 = 12
        PaperB5 = 13
    End Enum

    Public Enum PaperOrientation
        DefaultPaperOrientation = 0
        Portrait = 1
        Landscape = 2
    End Enum

    Public Enum PaperSource
        Upper = 1
        Lower = 2
        Middle = 3
        Manual = 4
        Envelope = 5
        EnvManual = 6
        Auto = 7
        Tractor = 8
        SmallFormat = 9
        LargeFormat = 10
        LargeCapacity = 11
        Cassette = 14
        FormSource = 15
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
