Imports System.Text
Imports System.Data.OleDb

Public Class M医師

    '=========================================================================================================
    '   クラス   :  M医師
    '   説明     :  同意医師をマスターする画面。患者シートが登録し、同意医師検索（M同意医師Dialog）が一覧する医師を
    '               訂正・追加・削除する
    '=========================================================================================================

    Private Sub M医師_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        '--------------------------------------------------------------------
        '   処理説明 :   対象データを表示
        '   　引数   :   Nothing
        '   戻り値   :   Nothing
        '--------------------------------------------------------------------
        Me.Show()
        Application.DoEvents()

        'セットアップパス取得
        If GetAppPath() = -1 Then
            MessageBox.Show("セットアップパスが取得できません。", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' End follows Close and stops the whole application at once, so Load never goes on to
            ' open a database without a setup path; the same pattern is used for the INI and
            ' connection failures below.
            Me.Close()
            End
        End If

        'INIファイルよりデータフォルダ名取得
        StatusBarLabel.Text = "INIファイル（DATA SOURCE） 読み込み中..."
        Application.DoEvents()

        Dim DATA_NAME As New StringBuilder
        DATA_NAME.Capacity = 10
        ' The empty default means a missing DATASOURCE/NAME key leaves the builder empty, which
        ' the check below treats as a failed setup.
        GetPrivateProfileString("DATASOURCE", "NAME", "", DATA_NAME, DATA_NAME.Capacity, 環境INI_Path)
        If String.IsNullOrEmpty(DATA_NAME.ToString) = True Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        StatusBarLabel.Text = "データベース接続中..."
        Application.DoEvents()
        Try
            ' DATA_Path and the INI folder name are joined with no separator added between them.
            ' Cnn and Cmd stay open for the whole life of the form, are reused by the save, and
            ' are released in FormClosed.
            Cnn = New OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & DATA_Path & DATA_NAME.ToString & "\鍼フォニー.dat;Jet OLEDB:Database Password=<PASSWORD>;")
            Cnn.Open()
            Cmd = Cnn.CreateCommand
        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End Try

        '当月度（日本の文化(カレンダー)で和暦を使用する）
        CI_jaJP.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar()
        Cmd.CommandText = "SELECT 月度 FROM [M_管理]"
        ' Only the first row of M_管理 is read; with no row, M月度 and the label keep whatever they
        ' held before. Rdr shares Cmd, so it is closed before Cmd runs anything else.
        Rdr = Cmd.ExecuteReader()
        If Rdr.Read() Then
            M月度 = DateTime.Parse(CStr(Rdr("月度"))).ToString("yyyy/MM/dd")
            ' "ggy" with the Japanese calendar gives the era name and the year within that era, so
            ' a 月度 in October 2024 shows as the era name, 6, then 年10月分.
            lbl_当月度.Text = " [ " & DateTime.Parse(M月度).ToString("ggy", CI_jaJP) & "年" & DateTime.Parse(M月度).Month & "月分 ]"
        End If
        Rdr.Close()

        'マスタ参照
        StatusBarLabel.Text = "同意医師マスタ取得中..."
        Application.DoEvents()
        ' The grid's rows are edited, added and deleted on screen, and saving writes the table anew from them.
        Using DBAdapter As New OleDbDataAdapter("SELECT 医師ID,医師名,ﾌﾘｶﾞﾅ,病院名,住所 FROM [M_医師] ORDER BY 医師ID", Cnn), sDTable As New DataTable
            DBAdapter.Fill(sDTable)
            For Each dt As DataRow In sDTable.Rows
                ' Rows.Add fills the grid's cells by position, so the grid's columns must stay in
                ' the SELECT's order (ID, name, kana, hospital, address). Their names need not
                ' match the database's.
                DataGridView.Rows.Add(dt.ItemArray)
            Next
        End Using
        StatusBarLabel.Text = ""
    End Sub

    Private Sub M医師_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F12   'データ保存
                ' The keys go through the buttons, so F12 and Escape get the same confirmation
                ' prompts as a click.
                Call Btn_F12.PerformClick()
            Case Keys.Escape    '終了
                Call Btn_ESC.PerformClick()
        End Select
    End Sub

    Private Sub M医師_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'オブジェクト開放
        If Cmd IsNot Nothing Then Cmd.Dispose()
        If Cnn IsNot Nothing Then
            Cnn.Close()
            Cnn.Dispose()
        End If
        Me.Dispose()
    End Sub

    Private Sub Btn_ESC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ESC.Click
        '終了確認
        If MessageBox.Show("終了しますが、よろしいですか？", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
        Me.Close()
    End Sub

    Private Sub Btn_F12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_F12.Click
        '保存確認
        If MessageBox.Show("データ保存しますが、よろしいですか？", "保存", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

        '入力中のセルを確定
        DataGridView.EndEdit()

        'データ入力チェック（新しい医師の番号は、一番大きい医師IDの次から）
        Dim 最大ID As Integer = 0
        ' This pass checks every row before anything is written, and finds the largest existing
        ' ID; e.g. IDs 001 and 007 leave 最大ID at 7. The blank new-entry row at the bottom is
        ' skipped here and in the insert loop.
        For Each Row As DataGridViewRow In DataGridView.Rows
            If Row.IsNewRow Then Continue For
            If String.IsNullOrEmpty(Convert.ToString(Row.Cells("医師名").Value).Trim) = True Then
                MessageBox.Show("[医師名]を確認してください。(" & Row.Index + 1 & "行目)", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                DataGridView.CurrentCell = Row.Cells("医師名")
                DataGridView.Focus()
                Exit Sub
            End If
            If String.IsNullOrEmpty(Convert.ToString(Row.Cells("医師ID").Value)) = False Then
                最大ID = Math.Max(最大ID, Integer.Parse(Row.Cells("医師ID").Value))
            End If
        Next

        StatusBarLabel.Text = "同意医師データ 保存中..."
        Application.DoEvents()

        ' The DELETE and all the inserts share one transaction, so a failing insert rolls the
        ' table back to its old rows instead of leaving it empty or half written.
        Try
            'トランザクション開始
            OLETxn = Cnn.BeginTransaction()
            Cmd.Transaction = OLETxn

            'データ削除（一旦すべてのデータを削除する方針とする）
            Cmd.CommandText = "DELETE FROM [M_医師]"
            Cmd.ExecuteNonQuery()

            'データ追加（VALUESの並びはテーブルの列順）
            Cmd.CommandText = "INSERT INTO [M_医師] VALUES(@医師ID,@医師名,@フリガナ,@病院名,@住所,'')"
            Cmd.Parameters.Clear()
            ' OleDb binds parameters by their position, not by their names, so these Adds must
            ' stay in the order of the placeholders above.
            Cmd.Parameters.Add("@医師ID", OleDbType.VarChar)
            Cmd.Parameters.Add("@医師名", OleDbType.VarChar)
            Cmd.Parameters.Add("@フリガナ", OleDbType.VarChar)
            Cmd.Parameters.Add("@病院名", OleDbType.VarChar)
            Cmd.Parameters.Add("@住所", OleDbType.VarChar)
            For Each Row As DataGridViewRow In DataGridView.Rows
                If Row.IsNewRow Then Continue For
                If String.IsNullOrEmpty(Convert.ToString(Row.Cells("医師ID").Value)) = True Then
                    最大ID = 最大ID + 1
                    ' Rows without an ID are numbered on from the largest one, zero-padded to
                    ' three digits; with 最大ID 7, two new rows get 008 and 009.
                    Cmd.Parameters("@医師ID").Value = String.Format("{0:D3}", 最大ID)
                Else
                    Cmd.Parameters("@医師ID").Value = Row.Cells("医師ID").Value
                End If
                Cmd.Parameters("@医師名").Value = Convert.ToString(Row.Cells("医師名").Value).Trim
                Cmd.Parameters("@フリガナ").Value = Convert.ToString(Row.Cells("フリガナ").Value).Trim
                Cmd.Parameters("@病院名").Value = Convert.ToString(Row.Cells("病院名").Value).Trim
                Cmd.Parameters("@住所").Value = Convert.ToString(Row.Cells("住所").Value).Trim
                Cmd.ExecuteNonQuery()
            Next

            OLETxn.Commit()
        Catch ex As Exception
            If OLETxn Is Nothing = False Then OLETxn.Rollback()
            StatusBarLabel.Text = ""
            MessageBox.Show("エラーが発生しました。保存処理を中断します。" & vbCrLf & ex.Message, "保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Err.Clear()
            ' The form stays open with the user's edits still in the grid, so the save can be
            ' tried again.
            Exit Sub
        End Try

        StatusBarLabel.Text = ""

        'お知らせ
        MessageBox.Show("保存が完了しました。", "同意医師", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Closing raises FormClosed, which releases the command and the connection.
        Me.Close()
    End Sub

End Class
