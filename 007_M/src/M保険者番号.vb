' Declares the controls and shared fields of a Windows Forms window whose layout is built by
' InitializeComponent, which the constructor runs before the controls can be used. The text boxes
' come in numbered sets with suffixes 00 to 19, one box per set for each of twenty screen rows,
' alongside toolbar buttons for deleting and inserting rows. Unsized arrays of labels and text
' boxes group the columns so code can reach a cell by row index, next to a 500-slot record buffer.
' Dispose releases the component container before the base form cleans up.
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class M保険者番号
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Twenty boxes with suffixes 00 through 19, declared out of numeric order; WithEvents lets
    ''' handlers bind to them through Handles clauses.
    ''' </summary>
    Friend WithEvents txt_所在地00 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_所在地01 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地03 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地02 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地04 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地09 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地08 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地07 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地06 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地05 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地14 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地13 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地12 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地11 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地19 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地18 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地17 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地16 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地15 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Row-delete and row-insert buttons sit on a tool strip, separated by the separators declared
    ''' around them.
    ''' </summary>
    Friend WithEvents Btn_行削除 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Btn_行挿入 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' A second column of twenty boxes with the same 00 to 19 suffixes, matching the row numbering
    ''' of the location boxes.
    ''' </summary>
    Friend WithEvents txt_市町村名18 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名03 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名17 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名16 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名02 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名15 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名01 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名04 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名00 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_市町村名14 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名13 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名12 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名11 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名09 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名08 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名19 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名07 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名05 As System.Windows.Forms.TextBox
    Friend WithEvents txt_市町村名06 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Declared without bounds, these arrays are Nothing until assigned, so indexing one before it
    ''' is filled throws a NullReferenceException.
    ''' </summary>
    Private Ctrl_行() As Label
    Private Ctrl_CD() As TextBox
    Private Ctrl_名称() As TextBox
    Private Ctrl_市町村名() As TextBox
    Private Ctrl_所在地() As TextBox

    ' データレコード退避用配列
    Private Mデータ(499) As MyResult

    ''' <summary>
    ''' Until InitializeComponent runs, every WithEvents control field is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit Dispose call, not from the
            ' finalizer path where disposing is False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is disposed even if releasing the container
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
