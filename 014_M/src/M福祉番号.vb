' Windows form that keeps arrays of row labels, code and name text boxes plus a fixed data buffer,
' builds its controls in the constructor and frees designer components on disposal.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class M福祉番号
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is disposed even if freeing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Private Ctrl_行() As Label
    Private Ctrl_CD() As TextBox
    Private Ctrl_名称() As TextBox
    ''' <summary>
    ''' The bound 479 gives 480 elements, indexes 0 through 479.
    ''' </summary>
    Private Mデータ(479) As MyResult

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
