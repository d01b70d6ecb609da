' Form class that keeps fixed layout numbers for two field sets, 状マ and 状は, plus a text field, and
' frees its designer components when disposed.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 傷病シート
    Inherits System.Windows.Forms.Form

    Dim レセ摘要Height As Integer = 327
    Dim 状態記入書Height As Integer = 289

    ''' <summary>
    ''' 状マ tops step by 28 each (488, 516, 544).
    ''' </summary>
    Dim 状マ_前月の評価Top As Integer = 488
    Dim 状マ_改善や変化Top As Integer = 516
    Dim 状マ_必要な理由Top As Integer = 544
    Dim 状マ_必要な理由Hight As Integer = 116

    ''' <summary>
    ''' 状は tops also step by 28 (399, 427, 455).
    ''' </summary>
    Dim 状は_前月の評価Top As Integer = 399
    Dim 状は_改善や変化Top As Integer = 427

    Dim 状は_必要な理由Top As Integer = 455
    Dim 状は_必要な理由Hight As Integer = 205

    ''' <summary>
    ''' Starts as an empty string, not Nothing.
    ''' </summary>
    Dim s傷病名 As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if components.Dispose throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel鍼灸 As System.Windows.Forms.Panel
    Friend WithEvents Panel前月の評価 As System.Windows.Forms.Panel
End Class
