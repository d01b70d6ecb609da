''' <summary>
''' レポート R要加療期間期限切れリスト.rpt（データは DataSet_期限切れリスト）。
''' </summary>
Public Class R要加療期間期限切れリスト
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' Fixed resource name of this report; the setter ignores any assigned value, so it never
    ''' changes.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "R要加療期間期限切れリスト.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            ' Namespace-qualified name used to locate the report as an embedded resource.
            Return "鍼フォニー.R要加療期間期限切れリスト.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

End Class
