' Copies one patient's record from the current month's database into the database of a month the
' user picks. On Shown it reads the setup path and an INI entry, then opens the shared Cnn/Cmd
' connection to the current data folder. It reads the practitioner row to fix M月度, then fills the
' month combo from the data subfolders around that month. Entering a patient ID with Enter, or
' choosing one through F1 or the search button, loads that patient's labels through Cmd. The copy
' button validates the input, opens zCnn/zCmd on the target month's folder, chooses a free target
' ID in z患者ID, sets m患者ID and calls 患者コピー実行, then closes zCnn. Cnn, Cmd and the search dialog are
' released in FormClosed.
Option Explicit On

Partial Public Class 患者コピー
    ''' <summary>
    ''' One dialog instance is reused for every F1 search and disposed in FormClosed; its result
    ''' comes back through 検索結果CD.
    ''' </summary>
    Private F患者Dialog As New M患者Dialog  '患者検索DIALOG
    '-------------------------------------------------------------------------------
    '   起動時処理
    '-------------------------------------------------------------------------------
    Private Sub 患者コピー_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Load
        Dim dpiX As Decimal = CType(Me.AutoScaleDimensions.Height / 96, Decimal)
        ' Showing the form and pumping messages lets it paint before the slower start-up work in
        ' the Shown handler runs.
        Me.Show()                           'フォームの表示
        Application.DoEvents()
    End Sub
    '-------------------------------------------------------------------------------
    '  起動時処理
    '-------------------------------------------------------------------------------
    Private Sub 患者コピー_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        'ｾｯﾄｱｯ ﾌﾟ情報の取得
        If GetAppPath() = -1 Then
            MessageBox.Show("セットアップパスが取得できません", _
                "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' End terminates the whole application; Close alone would let the rest of this handler
            ' keep running.
            Me.Close() : End
        End If
        '
        ToolStripStatusLabel.Text = " INIファイル（DATASOURCE/PERSON） 読み込み中..."
        Application.DoEvents()
        Dim buff As New System.Text.StringBuilder
        ' The capacity is passed as the buffer size, so a longer DATASOURCE NAME value comes back
        ' truncated.
        buff.Capacity = 10
        GetPrivateProfileString("DATASOURCE", "NAME", "", buff, buff.Capacity, 環境INI_Path)
        ' The default is empty, so a missing key is treated the same as an empty value and stops
        ' the program.
        If String.IsNullOrEmpty(buff.ToString) Then
            MessageBox.Show("INIファイル初期化に失敗しました。", _
                "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close() : End
        End If
        'INI ﾌｧ ｲ ﾙの施術所名を取得する
        Dim DaiPath As String = buff.ToString
        '
        ToolStripStatusLabel.Text = " データベース接続中...しばらくお待ち下さい"
        Application.DoEvents()
        Try
            ' The INI value names a subfolder of DATA_Path; Cnn and Cmd are shared by the later
            ' handlers and are released in FormClosed.
            Cnn = New System.Data.OleDb.OleDbConnection( _
                "PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & _
                DATA_Path & DaiPath & "\鍼フォニー.dat;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            Cnn.Open()
            Cmd = Cnn.CreateCommand
        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & _
                "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close() : End
        End Try
        '
        CI_jaJP.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar()
        '
        ToolStripStatusLabel.Text = " 管理マスタ・施術情報 取得中...しばらくお待ち下さい"
        Application.DoEvents()
        Cmd.CommandText = "SELECT * FROM [Q_施術者]"
        Rdr = Cmd.ExecuteReader
        If Rdr.HasRows = False Then
            Rdr.Close()
            ToolStripStatusLabel.Text = ""
            MessageBox.Show("【管理マスタ】に不備があります。システムを起動できません。", _
                "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close() : End
        Else
            Rdr.Read()
            ' M月度 is normalised to yyyy/MM/dd so it can match the yyyy/MM/01 strings built from
            ' the folder names below.
            M月度 = Date.Parse(CStr(Rdr("月度"))).ToString("yyyy/MM/dd")
            lbl_当月度.Text = " [ " & Date.Parse(M月度).ToString("ggy", CI_jaJP) & "年" & Date.Parse(M月度).Month & "月分 ]"
            '施術所名
            If String.IsNullOrEmpty(Rdr("機関ID").ToString) Then
                lbl_施術者名.Text = "？？施術者を確認して下さい"
            Else
                M機関ID = CInt(Rdr("機関ID"))
                lbl_施術者名.Text = Rdr("施術者名").ToString
            End If
            Rdr.Close()
        End If
        '
        ToolStripStatusLabel.Text = " 月度 取得中...しばらくお待ち下さい"
        Application.DoEvents()
        'M月度の前後６ヶ月分をセットする
        Dim loDir As New System.IO.DirectoryInfo(DATA_Path)
        Dim loSubDirs As System.IO.DirectoryInfo() = loDir.GetDirectories
        ' With no subfolders the handler returns early, leaving the combo unbound and the status
        ' text in place.
        If loSubDirs.Length = 0 Then Exit Sub
        ' Ordinal sorting puts six-digit yyyyMM folder names in chronological order.
        Array.Sort(loSubDirs, Function(a, b) String.CompareOrdinal(a.Name, b.Name))
        Dim tblDirs(loSubDirs.Length - 1) As String
        For i As Integer = 0 To loSubDirs.Length - 1
            ' The folder "000000" is skipped and its slot stays Nothing; any other name is split
            ' as four year digits and two month digits into yyyy/MM/01.
            If loSubDirs(i).Name <> "000000" Then
                tblDirs(i) = loSubDirs(i).Name.Substring(0, 4) & "/" & loSubDirs(i).Name.Substring(4, 2) & "/01"
            End If
        Next
        'セットする配列：対象月度の前後６ヶ月＋αを取得する(都合13レコードを配列へセットする)
        Dim tblGetu(12) As String : Dim intCnt As Integer = 0
        ' If M月度 has no folder, the last index is used instead, so the window centres on the
        ' latest folder.
        Dim I_index As Integer = Array.IndexOf(tblDirs, M月度)      '配列から該当月度を検索
        If I_index < 0 Then   'データが存在しない場合月度リストをすべて対象とする
            I_index = loSubDirs.Length - 1
        End If
        Dim SYヶ月 As Integer = 0 : Dim EYメ月 As Integer = tblDirs.Length - 1
        ' The window is clamped to the array. For example, I_index 10 with 20 folders gives SYヶ月 4
        ' and EYメ月 16, which is 13 entries and fills tblGetu(0..12).
        If I_index - 6 > 0 Then SYヶ月 = I_index - 6               '前６ヶ月
        If I_index + 6 < tblDirs.Length Then EYメ月 = I_index + 6 '後６ヶ月
        For i As Integer = SYヶ月 To EYメ月
            tblGetu(intCnt) = tblDirs(i) : intCnt += 1
        Next
        'セットした配列をソートする
        Array.Sort(tblGetu)
        '月度を降順でソートする
        Array.Reverse(tblGetu)
        '月度コンボボックスをセットする
        Dim wkSel As String = ""
        Dim dt As New DataTable
        dt.Columns.Add("ID", GetType(String))
        dt.Columns.Add("月度", GetType(String))
        For i As Integer = 0 To tblGetu.Length - 1
            If tblGetu(i) IsNot Nothing Then
                Dim dr As DataRow = dt.NewRow()
                dr("ID") = tblGetu(i)
                ' The current month gets a placeholder text starting with ※ and is preselected;
                ' the copy button rejects that text, so the user must pick another month.
                If tblGetu(i) = M月度 Then
                    wkSel = tblGetu(i)
                    dr("月度") = "※月度を選択※"
                Else
                    dr("月度") = Date.Parse(tblGetu(i)).ToString("ggy", CI_jaJP) & "年 " & Date.Parse(tblGetu(i)).Month & "月度"
                End If
                dt.Rows.Add(dr)
            End If
        Next
        dt.AcceptChanges()
        ' Each row's ID holds the yyyy/MM/01 string, and the copy button parses it back through
        ' SelectedValue.
        Me.Cmb_月度.DataSource = dt
        Me.Cmb_月度.DisplayMember = "月度"
        Me.Cmb_月度.ValueMember = "ID"
        Me.Cmb_月度.SelectedValue = wkSel
        '
        ToolStripStatusLabel.Text = ""
    End Sub
    '-------------------------------------------------------------------------------
    '   キー制御
    '-------------------------------------------------------------------------------
    Private Sub 患者コピー_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Return        'Enter
            ' Escape only moves focus to 患者ID; Return and F1 fall through with no action here.
            Case Keys.Escape        'ESCキー：患者IDへフォーカス
                患者ID.Focus()
            Case Keys.F1            '入力フォームヘルプ（現在使用していません）
        End Select
    End Sub
    '-------------------------------------------------------------------------------
    '   画面終了処理
    '-------------------------------------------------------------------------------
    Private Sub 患者コピー_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The shared command and connection are released only when the form closes, since every
        ' patient lookup reuses them.
        If Cmd IsNot Nothing Then Cmd.Dispose()
        If Cnn IsNot Nothing Then
            Cnn.Close() : Cnn.Dispose()
        End If
        F患者Dialog.Dispose()
        Me.Dispose()
    End Sub
    '-------------------------------------------------------------------------------
    '   ＥＳＣボタン押下げ：終了する
    '-------------------------------------------------------------------------------
    Private Sub Btn_終了_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Btn_ESC.Click
        Me.Close()
    End Sub
    '-------------------------------------------------------------------------------
    ' 機能：【F1】押下処理
    '-------------------------------------------------------------------------------
    Private Sub Btn_検索_Click(sender As System.Object, e As System.EventArgs) Handles Btn_検索.Click
        ' Passing a synthetic F1 key makes the search button follow exactly the dialog path in
        ' 患者ID_KeyDown.
        Call 患者ID_KeyDown(CType(Me.患者ID, Object), New System.Windows.Forms.KeyEventArgs(System.Windows.Forms.Keys.F1))
    End Sub
    '-------------------------------------------------------------------------------
    ' 機能：患者ID入力イベント処理
    '-------------------------------------------------------------------------------
    Private Sub 患者ID_KeyDown(ByVal Sender As System.Object, _
                                ByVal e As System.Windows.Forms.KeyEventArgs) _
                   Handles 患者ID.KeyDown
        ' Only Return with a valid number, or F1 with a result, reaches the load below; Escape and
        ' every other key leave first.
        Select Case e.KeyCode
            Case Keys.Return
                If String.IsNullOrEmpty(患者ID.Text.Trim) Then
                    MessageBox.Show("[患者ID]を確認して下さい。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
                Dim wkID As Integer
                If Integer.TryParse(患者ID.Text.Trim, wkID) = False Then
                    MessageBox.Show("[患者ID]を確認して下さい。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
                患者ID.Text = String.Format("{0:D4}", wkID)
            Case Keys.F1                                    'F1：患者DIALOG
                検索結果CD = ""
                F患者Dialog.ShowDialog() : Application.DoEvents()
                If String.IsNullOrEmpty(検索結果CD.Trim) = False Then
                    患者ID.Text = 検索結果CD
                Else
                    Sender.Focus() : Exit Sub
                End If
            Case Keys.Escape                                'ESC：終了
                Me.Close() : Exit Sub
            Case Else : Exit Sub
        End Select
        'コピー元データを読み込む
        ToolStripStatusLabel.Text = "患者データ 読込中..."
        Application.DoEvents()
        ' OleDb binds ? parameters by position, so the parameter name is not used for matching;
        ' the ID is passed as the padded text.
        Cmd.CommandText = "SELECT * FROM [Q_連続印刷（個別印刷）] WHERE (患者ID=?)"
        Cmd.Parameters.Clear()
        Cmd.Parameters.AddWithValue("@患者ID", 患者ID.Text)
        Rdr = Cmd.ExecuteReader
        Cmd.Parameters.Clear()
        ' An unknown ID leaves the labels empty, which the copy button treats as no patient
        ' selected.
        If Rdr.HasRows = False Then
            Rdr.Close()
            MessageBox.Show("該当する[患者ID]は登録されていません。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ToolStripStatusLabel.Text = ""
            Exit Sub
        End If
        Rdr.Read()
        '
        lbl_フリガナ.Text = Rdr("ﾌﾘｶﾞﾅ").ToString
        lbl_患者名.Text = Rdr("患者名").ToString
        lbl_保険種別.Text = Rdr("保険種別名").ToString
        lbl_まる福.Text = Rdr("まる福種別名").ToString
        ' A 施術種別 of 0 shows the massage label; any other value shows acupuncture.
        lbl_施術種別.Text = CStr(IIf(Rdr("施術種別") = 0, "ﾏｯｻｰｼﾞ", "鍼灸"))
        '
        Rdr.Close()
        ' Focus moves to the month combo only after a patient has been loaded successfully.
        Me.Cmb_月度.Focus()
    End Sub
    '-------------------------------------------------------------------------------
    ' 機能：患者ID入力制御処理
    '-------------------------------------------------------------------------------
    Private Sub 患者ID_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles 患者ID.KeyPress
        ' Only digits and control keys such as Backspace reach the box, so Integer.TryParse in
        ' 患者ID_KeyDown receives typed digits only.
        If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    '-------------------------------------------------------------------------------
    ' 機能：患者ID入力変更処理
    '-------------------------------------------------------------------------------
    Private Sub 患者ID_TextChanged(sender As Object, e As EventArgs) Handles 患者ID.TextChanged
        ' Any edit of the ID clears the loaded details, so an empty lbl_患者名 always means the
        ' current ID has not been loaded.
        lbl_フリガナ.Text = ""
        lbl_患者名.Text = ""
        lbl_保険種別.Text = ""
        lbl_まる福.Text = ""
        lbl_施術種別.Text = ""
    End Sub
    '-------------------------------------------------------------------------------
    ' 機能：月度 Enterキー制御処理
    '-------------------------------------------------------------------------------
    Private Sub Cmb_月度_KeyDown(sender As Object, e As KeyEventArgs) Handles Cmb_月度.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter moves focus to the next control in tab order, and the key is marked
                ' handled so the combo does not act on it.
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                e.Handled = True
            Case Else
        End Select
    End Sub
    '-------------------------------------------------------------------------------
    ' 機能：患者コピー処理実行処理
    '-------------------------------------------------------------------------------
    Private Sub Btn_患者コピー_Click(sender As Object, e As EventArgs) Handles Btn_患者コピー.Click
        If MessageBox.Show("患者コピーを開始しますが、よろしいですか？", "患者コピー", _
                MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        '入力処理をチェックする
        If String.IsNullOrEmpty(lbl_患者名.Text) Then
            MessageBox.Show("コピー元の患者を選択して下さい", _
                "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            患者ID.Focus() : Exit Sub
        End If
        If Me.Cmb_月度.SelectedIndex = -1 Then
            MessageBox.Show("コピー先の月度を選択して下さい", _
                "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cmb_月度.Focus() : Exit Sub
        End If
        ' The leading ※ marks the placeholder row of the current month, which cannot be the copy
        ' target.
        If Me.Cmb_月度.Text.Substring(0, 1) = "※" Then
            MessageBox.Show("コピー先の月度を選択して下さい", _
                "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cmb_月度.Focus() : Exit Sub
        End If
        ' The yyyyMM form of the chosen value matches the data folder name of that month, which is
        ' the target database path.
        Dim wkGetu As String = Date.Parse(CStr(Me.Cmb_月度.SelectedValue)).ToString("yyyyMM")
        '
        ToolStripStatusLabel.Text = " データベース接続中..."
        Application.DoEvents()
        Try
            zCnn = New System.Data.OleDb.OleDbConnection( _
                "PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & _
                DATA_Path & wkGetu & "\鍼フォニー.dat;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            zCnn.Open()
            zCmd = zCnn.CreateCommand
        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & _
                    "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close() : End
        End Try
        'コピー元を検索し新規データとする
        zCmd.CommandText = "SELECT 患者名 AS ID FROM [E_患者シート] WHERE (患者ID=?)"
        zCmd.Parameters.Clear()
        zCmd.Parameters.AddWithValue("@患者ID", 患者ID.Text)
        Dim wkName As String = Convert.ToString(zCmd.ExecuteScalar)
        zCmd.Parameters.Clear()
        ' If the target database returns no name for this ID, the same ID is kept for the copy.
        If String.IsNullOrEmpty(wkName) = True Then
            z患者ID = 患者ID.Text
        Else   'コピー元の患者IDが使用済みの場合,別のIDで作成する
            If MessageBox.Show("患者ID(" & 患者ID.Text & ")は使用されています。" & vbCrLf & _
                    "新しいID番号を付けてもよろしいですか？", "患者ID番号", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) _
                        = Windows.Forms.DialogResult.No Then GoTo pg_exit
            zCmd.CommandText = "SELECT MAX(患者ID) AS ID FROM [E_患者シート]"
            ' The new ID is the highest existing ID plus one, zero-padded: a MAX of 123 gives
            ' "0124", and an empty table gives "0001".
            z患者ID = Convert.ToString(zCmd.ExecuteScalar)
            If String.IsNullOrEmpty(z患者ID) = True Then
                z患者ID = "0001"
            Else : z患者ID = String.Format("{0:D4}", Integer.Parse(z患者ID) + 1)
            End If
        End If
        'コピー元の患者ID及びコピー先のデータベース接続を確保する
        m患者ID = 患者ID.Text
        '
        患者コピー実行()
pg_exit:
        ' This point is reached both after a copy and after a declined renumbering, so the target
        ' connection is always closed here.
        zCmd.Dispose()
        zCnn.Close() : zCnn.Dispose()
        ToolStripStatusLabel.Text = ""
        患者ID.Focus()
    End Sub
End Class
