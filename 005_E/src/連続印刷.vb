' Declares a Windows Forms form's checkbox, button and radio-button controls, its private margin,
' flag and format fields, and its construction and disposal; the constructor builds the controls
' through InitializeComponent before anything else uses them.
Imports Constants
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class 連続印刷
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Chk_状態記入書 As CheckBox
    Friend WithEvents Btn_状態記入書 As Button
    Friend WithEvents Chk_往療内訳表 As CheckBox
    Friend WithEvents Btn_往療内訳表 As Button
    Friend WithEvents Chk_施術報告書 As CheckBox
    Friend WithEvents Btn_施術報告書 As Button
    Friend WithEvents rbtn_データ As RadioButton
    Friend WithEvents rbtn_施術 As RadioButton
    Friend WithEvents rbtn_標準 As RadioButton
    Friend WithEvents Btn_様式用紙 As Button
    Friend WithEvents Btn_様式用紙連続 As Button

    Private w上余白 As Double
    Private w左余白 As Double
    Private w下余白 As Double
    Private w右余白 As Double
    ''' <summary>
    ''' Created once per form instance by the field initializer, so every use within this form's
    ''' lifetime shares the same dialog object.
    ''' </summary>
    Dim F患者Dialog As New M患者Dialog
    Private 連続印刷中断FLG As Integer = 0
    Private wレセプト様式 As Double = 1

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is still disposed even if disposing the
            ' components container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
