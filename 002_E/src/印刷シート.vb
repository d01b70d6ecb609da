' Partial form class that keeps per-print insurance and amount values as fields, builds its
' controls in the constructor and releases its component container on disposal.
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.PowerPacks
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 印刷シート
    Inherits System.Windows.Forms.Form

#Region "メンバー　定数・変数"
    ''' <summary>
    ''' Insurance and amount fields start empty or zero until assigned.
    ''' </summary>
    Dim N保険種別 As String = ""
    Dim N保険種別名 As String = ""
    Dim N給付割合 As String = ""
    Dim N保険 As Integer = 0
    Dim N保険外 As Integer = 0
    Dim N合計金額 As Integer = 0        '合計金額
    Dim N備考 As String = ""

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are only released on explicit disposal, and only when a container was
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Running in Finally means base cleanup still happens if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label44 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents lbl_特地回 As Label
End Class
