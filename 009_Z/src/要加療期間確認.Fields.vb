' Holds the fields of a Windows form: designer-created labels, unbounded arrays of Label and
' CheckBox controls grouped by column, a fixed 1000-element MyResult buffer, and a public OleDb
' connection, command and reader. No method is declared here, so these fields are the whole of the
' state this part of the class contributes.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 要加療期間確認
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Twenty labels with suffixes 00 through 19; WithEvents lets event handlers attach to them
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents lbl_頻回17 As System.Windows.Forms.Label
    Friend WithEvents lbl_頻回18 As System.Windows.Forms.Label
    Friend WithEvents lbl_頻回19 As System.Windows.Forms.Label
    Friend WithEvents lbl_頻回16 As System.Windows.Forms.Label
    Friend WithEvents lbl_頻回15 As System.Windows.Forms.Label
    Friend WithEvents lbl_頻回14 As System.Windows.Forms.Label
    Friend WithEvents lbl_頻回13 As System.Windows.Forms.Label
    Friend WithEvents lbl_頻回12 As System.Windows.Forms.Label
    Friend WithEvents lbl_頻回11 As System.Windows.Forms.Label
    Friend WithEvents lbl_頻回10 As System.Windows.Forms.Label
    Friend WithEvents lbl_頻回09 As System.Windows.Forms.Label
    Friend WithEvents lbl_頻回08 As System.Windows.Forms.Label
    Friend WithEvents lbl_頻回07 As System.Windows.Forms.Label
    Friend WithEvents lbl_頻回06 As System.Windows.Forms.Label
    Friend WithEvents lbl_頻回05 As System.Windows.Forms.Label
    Friend WithEvents lbl_頻回04 As System.Windows.Forms.Label
    Friend WithEvents lbl_頻回03 As System.Windows.Forms.Label
    Friend WithEvents lbl_頻回02 As System.Windows.Forms.Label
    Friend WithEvents lbl_頻回01 As System.Windows.Forms.Label
    Friend WithEvents lbl_頻回00 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label

    ''' <summary>
    ''' Each array holds one column's controls and has no bounds, so it is Nothing until created
    ''' with ReDim or assigned; indexing it earlier throws NullReferenceException.
    ''' </summary>
    Private Ctrl_行() As Label                                          '行
    Private Ctrl_ID() As Label                                          '患者ID
    Private Ctrl_患者名() As Label                                      '患者名
    Private Ctrl_前回交付() As Label                                    '前回交付
    Private Ctrl_月平均() As Label                                      '月平均
    Private Ctrl_頻回() As Label                                        '頻回
    Private Ctrl_期間S() As Label                                       '期間S
    Private Ctrl_期間E() As Label                                       '期間E
    Private Ctrl_不正() As Label                                        '不正
    ''' <summary>
    ''' The only control array typed CheckBox; Ctrl_許可lbl keeps matching labels separately.
    ''' </summary>
    Private Ctrl_許可() As CheckBox                                     '許可
    Private Ctrl_許可lbl() As Label
    ''' <summary>
    ''' 1000 slots (0 to 999), the number Shown blanks and fills.
    ''' </summary>
    Private Mデータ(999) As MyResult
    ''' <summary>
    ''' While zRdr is open, it keeps zCnn busy, so it must be closed before another command runs on
    ''' that connection.
    ''' </summary>
    Public zCnn As OleDbConnection                                      'データベース接続用
    Public zCmd As OleDbCommand
    Public zRdr As OleDbDataReader                                      'SELECT結果格納用

End Class
