' Designer-side part of the 施術シート form: it declares five grid text columns and public control
' arrays that give indexed access to groups of labels, check boxes, combo boxes and text boxes,
' and it disposes the designer's components with the form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 施術シート
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents 前患家名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 住所 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 距離 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 回数 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 行 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' These arrays are Nothing until assigned, so indexing them before that throws.
    ''' </summary>
    Public Ctrl_日() As Label                             '前日の施術部位の最終を記録する制御配列
    Public Ctrl_施術A() As CheckBox                        '施術部位 を制御する制御配列
    Public Ctrl_施術B() As CheckBox
    Public Ctrl_施術C() As CheckBox
    Public Ctrl_訪問() As CheckBox
    Public Ctrl_前患家名() As ComboBox
    Public Ctrl_施術者番号() As TextBox
    Public Ctrl_施術FLG() As Label                        '各ラベルに紐づく施術FLG を記録する

    Private w末日 As Integer
    Private aScale率 As Decimal = 1

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally ensures the base Form disposal still runs if disposing components throws.
        Try
            ' components may stay Nothing, and managed parts are released only when disposing is
            ' True.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
