' Loads the current processing month from the database and lets the user roll the data forward by
' one month. On load it checks Rockey_READ and GetAppPath, reads the data-source folder name from
' the INI file, and opens Cnn and Cmd on that folder's 鍼フォニー.dat. It then fills M月度 and z更新月 from
' the first Q_施術者 row. The update button relies on those values: a DATA_Path folder named by z更新月
' in yyyyMM form marks the month as already updated, 更新開始 is then called, and a missing .dat in
' that folder counts as failure. Closing the form disposes Cmd and Cnn.
Imports System.Globalization

Public Class 月次更新
    Private Sub MyBase_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        lbl_更新元.Text = ""
        lbl_更新月.Text = ""

        ' Showing the form and pumping messages first lets the form and each status text paint
        ' before the blocking startup steps run.
        Me.Show()
        Application.DoEvents()

        'Rockey4チェック
        If Rockey_READ() = -999 Then
            ' A -999 result closes only this form, whereas the later startup failures also call
            ' End to stop the whole application.
            Me.Close()
            Exit Sub
        End If

        If GetAppPath() = -1 Then
            MessageBox.Show("セットアップパスが取得できません", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        ToolStripStatusLabel.Text = "INIファイル（DATA SOURCE） 読み込み中..."
        Application.DoEvents()

        Dim sb As New System.Text.StringBuilder
        ' GetPrivateProfileString writes at most Capacity minus one characters, so a folder name
        ' longer than 9 characters is cut short; an empty result is treated as a failed INI read.
        sb.Capacity = 10

        GetPrivateProfileString("DATASOURCE", "NAME", "", sb, sb.Capacity, 環境INI_Path)
        If String.IsNullOrEmpty(sb.ToString) Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        ToolStripStatusLabel.Text = "データベース接続中..."
        Application.DoEvents()

        Try
            Cnn = New OleDb.OleDbConnection( _
                        "PROVIDER=Microsoft.ACE.OLEDB.12.0;" & _
                        "DATA SOURCE=" & DATA_Path & sb.ToString & "\鍼フォニー.dat;" & _
                        "Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            Cnn.Open()
            Cmd = Cnn.CreateCommand
        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbNewLine & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End Try

        CI_jaJP.DateTimeFormat.Calendar = New JapaneseCalendar

        ToolStripStatusLabel.Text = " 管理マスタ 取得中...しばらくお待ち下さい"
        Application.DoEvents()

        'Q_施術者にて取得
        Cmd.CommandText = "SELECT * FROM [Q_施術者]"
        Rdr = Cmd.ExecuteReader

        If Not Rdr.HasRows Then
            Rdr.Close()
            ToolStripStatusLabel.Text = ""
            MessageBox.Show("【管理マスタ】に不備があります。システムを起動できません。", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        Rdr.Read()
        ' Only the first row of Q_施術者 is used; its 月度 is kept as a yyyy/MM/dd string, and the
        ' labels show it in Japanese era form through the calendar set on CI_jaJP above.
        M月度 = DateTime.Parse(Rdr!月度).ToString("yyyy/MM/dd")
        lbl_更新元.Text = DateTime.Parse(M月度).ToString("ggy", CI_jaJP) & "年" & DateTime.Parse(M月度).Month & "月"
        Rdr.Close()

        ' For example, a 月度 of 2020/03/15 gives 2020/04/15, so the target folder suffix is 202004.
        z更新月 = DateTime.Parse(M月度).AddMonths(1)
        lbl_更新月.Text = DateTime.Parse(z更新月).ToString("ggy", CI_jaJP) & "年" & _
                        DateTime.Parse(z更新月).Month & "月"

        ToolStripStatusLabel.Text = ""

    End Sub

    Private Sub MyBase_KeyDown(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                ' Escape acts like clicking Btn_ESC, which closes the form.
                Btn_ESC.PerformClick()
        End Select
    End Sub

    Private Sub MyBase_Frm_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Both may still be Nothing if startup ended early, so each is checked before disposal.
        If Cmd IsNot Nothing Then Cmd.Dispose()
        If Cnn IsNot Nothing Then
            Cnn.Close()
            Cnn.Dispose()
        End If
        MyBase.Dispose()
    End Sub

    Private Sub Btn_ESC_Click(sender As System.Object, e As System.EventArgs) Handles Btn_ESC.Click
        Me.Close()
    End Sub


    '指定年月カレンダーのデータを作成
    Private Sub Btn_更新開始_Click(sender As System.Object, e As System.EventArgs) Handles Btn_更新開始.Click
        If MessageBox.Show("月次更新を開始しますが、よろしいですか？", _
                                "更新開始", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

        '対象の月度のフォルダが既に存在する場合はエラー(月次更新したかどうかの目安として使用)
        If System.IO.Directory.Exists(DATA_Path & z更新月.ToString("yyyyMM")) Then
            MessageBox.Show(lbl_更新月.Text & "分は、既に更新済みです。" & vbNewLine & _
                            "月次更新は出来ません", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Call 更新開始()

        ToolStripStatusLabel.Text = " 月次更新 完了確認中..."
        Application.DoEvents()

        ' The folder can exist without the .dat, so the whole folder is deleted recursively;
        ' otherwise the already-updated check would block a retry.
        If Not IO.File.Exists(DATA_Path & z更新月.ToString("yyyyMM") & "\鍼フォニー.dat") Then
            System.IO.Directory.Delete(DATA_Path & z更新月.ToString("yyyyMM"), True)
            MessageBox.Show("月次更新は、失敗しました。（datファイルがありません）" & vbNewLine & _
                            "再度、月次更新を実行して下さい。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            Exit Sub
        End If

        ToolStripStatusLabel.Text = ""
        MessageBox.Show("月次更新は、正常に終了しました。", "更新完了", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Me.Close()
    End Sub

End Class
