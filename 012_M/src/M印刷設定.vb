''' <summary>
''' 印刷設定
''' 	２０１８年１０月１６日　：　作成
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class M印刷設定
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    '表示コントロール配列
    Private Ctrl_行() As System.Windows.Forms.Label
    ''' <summary>
    ''' Declared without bounds, so this and the other control arrays stay Nothing until an array is
    ''' assigned.
    ''' </summary>
    Private Ctrl_CD() As System.Windows.Forms.TextBox
    Private Ctrl_名称() As System.Windows.Forms.Label
    Private Ctrl_委任() As System.Windows.Forms.ComboBox
    Private Ctrl_総括票() As System.Windows.Forms.CheckBox
    Private Ctrl_総括票lbl() As System.Windows.Forms.Label

    ''' <summary>
    ''' Upper bound 499 gives 500 slots, indexes 0 to 499, each Nothing until set.
    ''' </summary>
    Private Mデータ(499) As MyResult    'データストアクラス

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False, the managed components are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Being in Finally, the base Dispose still runs if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
