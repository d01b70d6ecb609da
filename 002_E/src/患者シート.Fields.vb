' Holds the fields of a patient sheet form: four labels that can raise events, a dialog object
' created along with the form, one control array per column, and the control last clicked.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 患者シート
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label30 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label40 As Label

    Private F患者Dialog As New M患者Dialog

    ''' <summary>
    ''' Each array is declared without a size, so it stays Nothing until assigned.
    ''' </summary>
    Private Ctrl_行() As Label 'コントロール配列の処理用（行）
    Private Ctrl_往療ID() As TextBox 'コントロール配列の処理用（往療ID）
    ''' <summary>
    ''' Public, unlike the other arrays, so code outside this class can reach it.
    ''' </summary>
    Public Ctrl_前患家名() As TextBox 'コントロール配列の処理用（前患家名）
    Private Ctrl_住所() As TextBox 'コントロール配列の処理用（住所）
    Private Ctrl_距離() As TextBox 'コントロール配列の処理用（距離）
    Private Ctrl_特別地域() As CheckBox 'コントロール配列の処理用（特別地域）

    Private w_ActiveCtl As System.Windows.Forms.Control 'マウスクリックした場所を取得するための変数

End Class
