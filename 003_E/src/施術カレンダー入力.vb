' Designer-side partial of a form that holds the patient dialog, the per-day control arrays and
' scalar form state, and releases its designer components on disposal.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 施術カレンダー入力
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Created at field initialization, so one dialog instance lasts as long as this form.
    ''' </summary>
    Dim F患者Dialog As M患者Dialog = New M患者Dialog

    ''' <summary>
    ''' Declared without bounds, so each array stays Nothing until assigned and indexing it earlier
    ''' throws.
    ''' </summary>
    Public Ctrl_日() As Label
    Public Ctrl_施術A() As CheckBox
    Public Ctrl_施術B() As CheckBox
    Public Ctrl_施術C() As CheckBox
    Public Ctrl_訪問() As CheckBox
    Public Ctrl_前患家名() As ComboBox
    Public Ctrl_施術者番号() As TextBox
    Dim w末日 As Integer
    Dim w_ActiveCtl As Control
    Public K加療期間許可FLG As Integer = 0
    Private aScale率 As Decimal = 1D
    Public Ctrl_施術FLG() As Label

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes base disposal run even if disposing components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
