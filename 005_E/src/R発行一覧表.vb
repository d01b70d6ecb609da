Option Explicit On
Option Strict On

''' <summary>
''' Typed wrapper for the issue list layout R発行一覧表.rpt (Btn_発行一覧表), a report embedded in
''' the program as R_CheckSheet is in 施術カレンダー入力.
''' </summary>
Public Class R発行一覧表
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "R発行一覧表.rpt"
        End Get
        Set(ByVal value As String)
            '何もしません
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "E_連続印刷.R発行一覧表.rpt"
        End Get
        Set(ByVal value As String)
            '何もしません
        End Set
    End Property
End Class
