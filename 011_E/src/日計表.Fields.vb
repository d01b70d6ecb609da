' Declares this form's fields: a toolbar label raising events, a single control reference, and
' arrays of labels, text boxes and combo boxes.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 日計表
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lbl_施術者名 As System.Windows.Forms.ToolStripLabel

    Dim w_ActiveCtl As Control

    ''' <summary>
    ''' These arrays are declared without a size, so each stays Nothing until it is allocated.
    ''' </summary>
    Private Ctrl_行() As Label
    Private Ctrl_患者名() As TextBox
    Private Ctrl_保険種別() As ComboBox
    Private Ctrl_給付割合() As TextBox
    Private Ctrl_保険() As TextBox
    Private Ctrl_保険外() As TextBox
    Private Ctrl_合計金額() As TextBox
    Private Ctrl_備考() As TextBox
    Private Ctrl_患者ID() As Label

End Class
