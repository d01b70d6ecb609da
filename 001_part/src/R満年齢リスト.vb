''' <summary>
''' レポート R満年齢リスト.rpt（データは DataSet_期限切れリスト）。
''' </summary>
Public Class R満年齢リスト
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' Fixed resource name of the report; the setter ignores assignments, so the value never
    ''' changes.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "R満年齢リスト.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            ' Namespace-qualified name used to locate the embedded report resource.
            Return "鍼フォニー.R満年齢リスト.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

End Class
