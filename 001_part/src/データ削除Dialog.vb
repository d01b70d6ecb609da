' Lets the user delete month data folders older than a chosen number of years. The delete button
' subtracts the selected years from the date parsed from M月度 and asks for confirmation. It then
' walks the subfolders of DATA_Path, sends each one whose numeric name is at or before the
' resulting yyyyMM cutoff to the recycle bin, and reports how many went. Enter moves focus to the
' next control, and Escape returns to the year list or closes the dialog from it.
Option Strict On
Option Explicit On
Imports System.Windows.Forms

Public Class データ削除Dialog

    'バックドライブ名 格納箇所
    Public BKドライブ名 As String = ""


    Private Sub データ削除_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '初期設定
        Me.Cmb_削除年.SelectedIndex = 0
        Me.ToolStripStatusLabel.Text = ""


    End Sub

    Private Sub データ削除_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                '終端でEnter → 次項目へ移動　遷移
                e.Handled = True
                ' Moves forward among tab stops, into nested containers, wrapping at the end.
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            Case Keys.Escape
                If Me.ActiveControl Is Cmb_削除年 Then
                    Close()
                Else
                    Cmb_削除年.Focus()
                End If
        End Select
    End Sub
    Private Sub データ削除Dialog_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        MyBase.Dispose()
    End Sub

    Private Sub Btn_ESC_Click(sender As Object, e As EventArgs) Handles Btn_ESC.Click
        Close()
    End Sub

    Private Sub Btn_データ削除_Click(sender As Object, e As EventArgs) Handles Btn_データ削除.Click

        Dim 削除年 As Integer = Integer.Parse(CStr(Me.Cmb_削除年.SelectedItem))

        '削除年月日
        Dim 削除月 As Date = Date.Parse(M月度)
        '年度を引く
        削除月 = 削除月.AddYears(-削除年)

        If MessageBox.Show("データ削除を実行しますが、よろしいですか？" _
            & vbCrLf & vbCrLf & "【 " & 削除月.ToString("yyyy年M月") & " 】以前のデータが削除されます。" _
            , "データ削除", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No _
            Then
            Cmb_削除年.Focus()
            Exit Sub
        End If

        ' For example, a base month of April 2024 with 2 selected gives 202204, so folders named
        ' 202203 and 202204 are deleted and 202205 is kept.
        Dim 基準月 As Integer = Integer.Parse(削除月.ToString("yyyyMM"))

        Dim 削除件数 As Integer = 0

        Me.ToolStripStatusLabel.Text = "データ削除 実行中...しばらくお待ちください"
        ' Lets the status text repaint before the blocking deletion loop.
        Application.DoEvents()

        Try
            'データフォルダの年月度フォルダを取得、年度で仕分け

            Dim di As IO.DirectoryInfo = New IO.DirectoryInfo(DATA_Path)

            Dim 月度ディレクトリ() As IO.DirectoryInfo
            月度ディレクトリ = di.GetDirectories()
            ' Returns here without the completion message and leaves the busy status text shown.
            If 月度ディレクトリ.Length = 0 Then Exit Sub

            Dim 年月 As Integer

            'データフォルダの下の月度フォルダを取得
            For i = 0 To 月度ディレクトリ.Length - 1
                年月 = 0
                Integer.TryParse(月度ディレクトリ(i).Name, 年月)

                '月度フォルダが削除範囲なら、月度フォルダを丸ごと削除
                ' A folder whose name is not a number stays 0 and is kept.
                If 年月 > 0 AndAlso 基準月 >= 年月 Then
                    ' The comparison is purely numeric, so any positive numeric folder name not
                    ' above the cutoff is removed. Cancelling an error dialog is ignored rather
                    ' than thrown.
                    My.Computer.FileSystem.DeleteDirectory(月度ディレクトリ(i).FullName, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.SendToRecycleBin, FileIO.UICancelOption.DoNothing)
                    '月度カウント
                    削除件数 += 1
                End If

            Next

        Catch ex As Exception
            ' Folders removed before the failure stay removed, and their count is not reported.
            MessageBox.Show("エラーが発生しました。データ削除処理を中断します。" & vbCrLf _
                            & ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.ToolStripStatusLabel.Text = "データ削除 エラー中断しました..."
            Exit Sub
        End Try

        Me.ToolStripStatusLabel.Text = ""

        MessageBox.Show("データ削除が完了しました。" _
                        & vbCrLf & vbCrLf & "【 " & CStr(削除件数) & "件 】の年月データが削除されました。", "データ削除", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Close()

    End Sub
End Class
