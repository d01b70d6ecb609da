' When the form is shown, it finds the setup path, reads a data-source name from an INI file,
' opens that folder's database and reads the current month (月度) and the institution ID from the
' master query. It then loads each patient's treatment period into the Mデータ array, checks the
' period end and works out a calculation month range and a 頻回FLG for each row. Next it opens each
' monthly database from the earliest calculation month onward to total treatment days into a
' monthly average, and the current and 23 earlier monthly databases to count frequent months for
' flagged rows. The key, wheel and close handlers move VScrollBar over the loaded rows, calling
' 明細格納 before the view changes, and release the shared connection.
Partial Public Class 要加療期間確認
    Inherits System.Windows.Forms.Form

    Private Sub MyBase_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown

        'グローバル変数初期化
        If GetAppPath() = -1 Then
            MessageBox.Show("セットアップパスが取得できません。", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Me.Close()
            End
        End If

        StatusBarLabel.Text = "INIファイル（DATA SOURCE） 読み込み中..."
        Application.DoEvents()

        Dim StrWK As New System.Text.StringBuilder
        ' GetPrivateProfileString copies back at most this many characters, less the terminator,
        ' so a longer INI value is cut short; the name is used as a folder under DATA_Path.
        StrWK.Capacity = 10

        ''データソース取得
        GetPrivateProfileString("DATASOURCE", "NAME", "", StrWK, StrWK.Capacity, 環境INI_Path)
        If String.IsNullOrEmpty(StrWK.ToString) Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Me.Close()
            End
        End If

        StatusBarLabel.Text = "データベース接続中..."
        Application.DoEvents()

        Try
            ' Cnn and Cmd stay open for the life of the form and are released only in FormClosed.
            Cnn = New OleDb.OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" + DATA_Path + StrWK.ToString + "\鍼フォニー.dat;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;")
            Cnn.Open()
            Cmd = Cnn.CreateCommand()
        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" + vbCrLf + "（" + ex.Message + "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Me.Close()
            End
        End Try

        ' With the Japanese calendar set, the "gg" and "y" formats below give the era name and era
        ' year rather than the Gregorian year.
        CI_jaJP.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar()

        StatusBarLabel.Text = " 管理マスタ 取得中...しばらくお待ち下さい"
        Application.DoEvents()
        Cmd.CommandText = "SELECT 月度,機関ID FROM [Q_施術者]"
        Rdr = Cmd.ExecuteReader()
        If Rdr.HasRows = False Then
            Rdr.Close()
            MessageBox.Show("【管理マスタ】に不備があります。システムを起動できません。", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Me.Close()
            End
        End If

        ' Only the first row of the master query is used; M月度 is kept as "yyyy/MM/dd" text and is
        ' later compared as text with "yyyy/MM" strings.
        Rdr.Read()
        M月度 = Date.Parse(Rdr("月度")).ToString("yyyy/MM/dd")
        M機関ID = Rdr("機関ID").ToString

        lbl_当月度.Text = " [ " & Date.Parse(M月度).ToString("ggy", CI_jaJP) & "年" & Date.Parse(M月度).Month & "月分 ]"
        Rdr.Close()
        StatusBarLabel.Text = "登録データ読込中...しばらくお待ち下さい"
        Application.DoEvents()

        ' All 1000 slots are cleared because the later loops treat the first slot with an empty
        ' 患者名 as the end of the data.
        For CNT = 0 To 999
            With Mデータ(CNT)
                .ID = ""
                .患者名 = ""
                .前回交付 = ""
                .月平均 = ""
                .頻回 = 0
                .期間S = ""
                .期間E = ""
                .不正 = ""
                .許可 = 0
                .生年月日 = ""
                .計算開始月 = ""
                .計算終了月 = ""
                .計算月数 = 0
                .計算日数 = 0
                .頻回FLG = 0
            End With
        Next
        Dim dt As Date = Date.Parse(M月度)
        Dim CNT2 As Integer = 0
        Cmd.CommandText = "SELECT * FROM [Q_要加療期間確認] WHERE (機関ID=" & M機関ID & ") ORDER BY 要加療日E,要加療日S,ﾌﾘｶﾞﾅ"
        Rdr = Cmd.ExecuteReader()
        Do While Rdr.Read
            With Mデータ(CNT2)
                .ID = Rdr("患者ID")
                .患者名 = Rdr("患者名").ToString
                .許可 = Rdr("加療期間許可FLG")
                If IsDate(Rdr("要加療日S").ToString) Then
                    ' The era year and month are formatted as two digits, and then "年0" and "月0"
                    ' become "年 " and "月 ", so month 3 and day 7 end as "年 3月 7日" and the columns
                    ' keep a fixed width.
                    .期間S = Date.Parse(Rdr("要加療日S")).ToString("yy年MM月dd日", CI_jaJP)
                    .期間S = .期間S.Replace("元", "01")
                    .期間S = .期間S.Replace(Date.Parse(Rdr("要加療日S")).ToString("gg", CI_jaJP) & "0", Date.Parse(Rdr("要加療日S")).ToString("gg", CI_jaJP) & " ")
                    .期間S = .期間S.Replace("年0", "年 ")
                    .期間S = .期間S.Replace("月0", "月 ")
                End If
                If IsDate(Rdr("要加療日E").ToString) Then
                    .期間E = Date.Parse(Rdr("要加療日E")).ToString("yy年MM月dd日", CI_jaJP)
                    .期間E = .期間E.Replace("元", "01")
                    .期間E = .期間E.Replace(Date.Parse(Rdr("要加療日E")).ToString("gg", CI_jaJP) & "0", Date.Parse(Rdr("要加療日E")).ToString("gg", CI_jaJP) & " ")
                    .期間E = .期間E.Replace("年0", "年 ")
                    .期間E = .期間E.Replace("月0", "月 ")
                End If
                If IsDate(Rdr("前回交付日").ToString) Then
                    .前回交付 = Date.Parse(Rdr("前回交付日")).ToString("yy年MM月", CI_jaJP)
                    .前回交付 = .前回交付.Replace("元", "01")
                    .前回交付 = .前回交付.Replace(Date.Parse(Rdr("前回交付日")).ToString("gg", CI_jaJP) & "0", Date.Parse(Rdr("前回交付日")).ToString("gg", CI_jaJP) & " ")
                    .前回交付 = .前回交付.Replace("年0", "年 ")
                End If

                ' A missing or invalid end date gives 日付不正; otherwise 期間不正 is set when the end is
                ' not the expected one, and 期限切れ, assigned last, wins when the end falls before
                ' the first day of 月度.
                If IsDate(Rdr("要加療日E").ToString) = False Then
                    .不正 = "日付不正"
                Else
                    Dim dt2 As String = ""
                    Dim dt3 As Date
                    If IsDate(Rdr("要加療日S").ToString) Then
                        ' The start-date text is compared as a string with the cutoff, so this
                        ' relies on the field text being in yyyy/MM/dd form.
                        If Rdr("要加療日S").ToString < "2018/10/01" Then
                            M要加療期間1 = 2
                            M要加療期間2 = 3
                        Else
                            M要加療期間1 = 5
                            M要加療期間2 = 6
                        End If
                        ' For example, with periods 5 and 6, a start on day 10 ends on the last
                        ' day of the month five months later, and a start on day 20 ends on the
                        ' last day of the month six months later.
                        If Date.Parse(Rdr("要加療日S")).Day <= 15 Then  '要加療開始日が１５日以内に開始の場合
                            dt3 = Date.Parse(Rdr("要加療日S")).AddMonths(M要加療期間1)
                        Else
                            dt3 = Date.Parse(Rdr("要加療日S")).AddMonths(M要加療期間2)
                        End If
                        ' The date is rebuilt from its year and month plus DaysInMonth, which
                        ' moves it to the last day of that month.
                        dt3 = Date.Parse(dt3.ToString("yyyy/MM/") & DateTime.DaysInMonth(dt3.Year, dt3.Month))    '日付の精算処理（末日取得）
                        dt2 = dt3.ToString("yyyy/MM/dd")
                    End If
                    ' When the start date is invalid, dt2 stays empty and can never equal the end
                    ' text, so the row is marked 期間不正.
                    If Rdr("要加療日E").ToString <> dt2 Then
                        .不正 = "期間不正"
                    End If
                    If Date.Parse(Rdr("要加療日E")) < dt Then
                        .不正 = "期限切れ"
                    End If
                End If
                ' Counting starts in the month after the last issue; with no issue date, it starts
                ' in the start month when the start day is at most 15, otherwise in the following
                ' month.
                If IsDate(Rdr("前回交付日").ToString) Then
                    .計算開始月 = DateAdd(DateInterval.Month, 1, Date.Parse(Rdr("前回交付日").ToString)).ToString("yyyy/MM")
                Else
                    If IsDate(Rdr("要加療日S").ToString) Then
                        If Date.Parse(Rdr("要加療日S").ToString).Day <= 15 Then
                            .計算開始月 = Date.Parse(Rdr("要加療日S").ToString).ToString("yyyy/MM")
                        Else
                            .計算開始月 = DateAdd(DateInterval.Month, 1, Date.Parse(Rdr("要加療日S").ToString)).ToString("yyyy/MM")
                        End If
                    End If
                End If
                If IsDate(Rdr("要加療日E").ToString) Then
                    .計算終了月 = Date.Parse(Rdr("要加療日E").ToString).ToString("yyyy/MM")
                End If
                .月平均 = 0
                .生年月日 = Rdr("生年月日").ToString
                ' The flag needs an end month no more than 6 months before 月度 (a later end gives a
                ' negative difference and also passes) and a first treatment at least 24 months
                ' before 月度.
                If IsDate(Rdr("要加療日E").ToString) Then
                    If DateDiff(DateInterval.Month, Date.Parse(Rdr("要加療日E").ToString), dt) <= 6 Then
                        If IsDate(Rdr("初療年月日").ToString) Then
                            If DateDiff(DateInterval.Month, Date.Parse(Rdr("初療年月日").ToString), dt) >= 24 Then
                                .頻回FLG = 1
                            End If
                        End If
                    End If
                End If
            End With
            CNT2 += 1
        Loop
        Rdr.Close()
        VScrollBar.Maximum = CNT2

        StatusBarLabel.Text = "施術報告書　月平均データ計算中...しばらくお待ち下さい"
        Application.DoEvents()

        ' "9999/99" sorts after any "yyyy/MM" text, so after this loop it holds the earliest start
        ' month among rows still eligible; rows without a usable range, or whose end is over 6
        ' months old, get "-" and are skipped later.
        Dim s月度 As String = "9999/99"
        For CNT = 0 To Mデータ.Length - 1
            With Mデータ(CNT)
                If String.IsNullOrEmpty(.患者名) Then Exit For
                If IsDate(.計算開始月) = False OrElse IsDate(.計算終了月) = False Then
                    .月平均 = "-"
                Else
                    If DateDiff(DateInterval.Month, Date.Parse(.計算終了月), dt) > 6 Then
                        .月平均 = "-"
                    Else
                        If s月度 > .計算開始月 Then
                            s月度 = .計算開始月
                        End If
                    End If
                End If
            End With
        Next

        If s月度 <> "9999/99" Then
            ' Up to 100 consecutive months from s月度 are listed, stopping at the first one that
            ' sorts at or after M月度. Because "yyyy/MM" sorts before the same month's "yyyy/MM/dd",
            ' that is the month after 月度. Unused slots stay Nothing and end the next loop.
            Dim nﾃﾞｰﾀ(99) As String
            For CNT = 0 To nﾃﾞｰﾀ.Length - 1
                nﾃﾞｰﾀ(CNT) = DateAdd(DateInterval.Month, CNT, Date.Parse(s月度 & "/01")).ToString("yyyy/MM")
                If M月度 <= nﾃﾞｰﾀ(CNT) Then Exit For
            Next

            For CNT = 0 To nﾃﾞｰﾀ.Length - 1
                If String.IsNullOrEmpty(nﾃﾞｰﾀ(CNT)) Then Exit For

                '施術報告書から対象患者の「施術日数」を取得
                Dim sql月ﾃﾞｰﾀ As String = DATA_Path & Replace(nﾃﾞｰﾀ(CNT), "/", "")
                ' Each month's data sits in a DATA_Path folder named yyyyMM; months without a
                ' database file are skipped.
                If Dir(sql月ﾃﾞｰﾀ + "\鍼フォニー.dat") <> "" Then
                    Try
                        zCnn = New OleDb.OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" + sql月ﾃﾞｰﾀ + "\鍼フォニー.dat;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;")
                        zCnn.Open()
                        zCmd = zCnn.CreateCommand()
                    Catch ex As Exception
                        MessageBox.Show("エラーが発生しました。システムは強制終了します。" + vbCrLf + "（" + ex.Message + "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                        Me.Close()
                        End
                    End Try
                    zCmd.CommandText = "SELECT * FROM [Q_要加療期間確認（施術日数）] WHERE (機関ID=" & M機関ID & ")"
                    zRdr = zCmd.ExecuteReader()
                    Do While zRdr.Read

                        '施術報告書取得「施術日数」データと「Mデータ」とマッチング（月平均を求める）
                        For CNT2 = 0 To Mデータ.Length - 1
                            With Mデータ(CNT2)
                                If String.IsNullOrEmpty(.患者名) Then Exit For
                                If .月平均 = "-" Then Continue For
                                If .患者名 = zRdr("患者名").ToString AndAlso .生年月日 = zRdr("@生年月日").ToString Then
                                    If nﾃﾞｰﾀ(CNT) >= .計算開始月 AndAlso nﾃﾞｰﾀ(CNT) <= .計算終了月 Then
                                        .計算月数 += 1
                                        .計算日数 += zRdr("施術")
                                        Exit For
                                    End If
                                End If
                            End With
                        Next
                    Loop
                    zRdr.Close()
                    zCmd.Dispose()
                    zCnn.Close()
                    zCnn.Dispose()
                End If
            Next

            For CNT = 0 To Mデータ.Length - 1
                With Mデータ(CNT)
                    If String.IsNullOrEmpty(.患者名) Then Exit For
                    If .計算月数 > 0 Then
                        ' The average is rounded down, so 25 days over 3 months gives 8; rows with
                        ' no counted month keep 0 or "-".
                        .月平均 = Math.Floor(.計算日数 / .計算月数)
                    End If
                End With
            Next
        End If

        StatusBarLabel.Text = "長期・頻回データ計算中...しばらくお待ち下さい"
        Application.DoEvents()
        ' This covers 月度 and the 23 months before it, and opens only months whose folder exists;
        ' each record with 16 or more treatment days adds one to the first flagged row with the
        ' same name and birth date.
        For CNT = 0 To 23
            Dim SQL月ﾃﾞｰﾀ2 As String = DATA_Path & DateAdd(DateInterval.Month, -CNT, dt).ToString("yyyyMM")
            If Dir(SQL月ﾃﾞｰﾀ2 + "\鍼フォニー.dat") <> "" Then
                Try
                    zCnn = New OleDb.OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" + SQL月ﾃﾞｰﾀ2 + "\鍼フォニー.dat;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;")
                    zCnn.Open()
                    zCmd = zCnn.CreateCommand()
                Catch ex As Exception
                    MessageBox.Show("エラーが発生しました。システムは強制終了します。" + vbCrLf + "（" + ex.Message + "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                    Me.Close()
                    End
                End Try
                zCmd.CommandText = "SELECT * FROM [Q_要加療期間確認（施術日数）] WHERE (機関ID=" & M機関ID & ") AND (施術>=16)"
                zRdr = zCmd.ExecuteReader()
                Do While zRdr.Read

                    '施術報告書取得「施術日数」16日以上のデータと「Mデータ」とマッチング（当月度分の患者の頻回を判定して「Mデータ.頻回」をカウントアップ）
                    For CNT2 = 0 To Mデータ.Length - 1
                        With Mデータ(CNT2)
                            If String.IsNullOrEmpty(.患者名) Then Exit For
                            If .頻回FLG <> 0 AndAlso .患者名 = zRdr("患者名").ToString AndAlso .生年月日 = zRdr("@生年月日").ToString Then
                                .頻回 += 1
                                Exit For
                            End If
                        End With
                    Next
                Loop
                zRdr.Close()
                zCmd.Dispose()
                zCnn.Close()
                zCnn.Dispose()
            End If
        Next

        ' Calling the scroll handler directly draws the first page of rows from Mデータ.
        VScrollBar_ValueChanged(VScrollBar, Nothing)

        StatusBarLabel.Text = ""
        ckb_許可00.Focus()
    End Sub
    ''' <summary>
    ''' Enter on the last visible checkbox saves the shown rows and scrolls one row when rows remain
    ''' below the twenty shown; on other controls it moves focus forward.
    ''' </summary>
    Private Sub M印刷設定_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                e.Handled = True
                If Me.ActiveControl Is ckb_許可19 Then
                    If VScrollBar.Maximum > VScrollBar.Value + 19 Then
                        明細格納()
                        VScrollBar.Value += 1
                        ckb_許可19.Focus()
                    End If
                Else
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                End If
            Case Keys.F12
                Btn_F12.PerformClick()
            Case Keys.Escape
                ' Escape on the first row at the top presses Btn_ESC; anywhere else it saves the
                ' shown rows and returns to the top.
                If Me.ActiveControl Is ckb_許可00 AndAlso VScrollBar.Value = 0 Then
                    Btn_ESC.PerformClick()
                Else
                    明細格納()
                    VScrollBar.Value = 0
                    ckb_許可00.Focus()
                End If
        End Select
    End Sub
    Private Sub M印刷設定_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        明細格納()
        ' Delta is 120 per notch, so one notch up with 3 scroll lines gives 3 rows up, clamped at
        ' 0; scrolling down is clamped at Maximum minus (LargeChange - 1), the highest Value the
        ' bar reaches through the user.
        Dim CNT As Integer = Math.Floor(e.Delta * SystemInformation.MouseWheelScrollLines / 120)
        Dim LC As Integer = VScrollBar.LargeChange - 1
        If CNT > 0 Then
            If VScrollBar.Value - CNT <= 0 Then
                VScrollBar.Value = 0
            Else
                VScrollBar.Value -= CNT
            End If
        Else
            If VScrollBar.Value + Math.Abs(CNT) >= VScrollBar.Maximum - LC Then
                VScrollBar.Value = VScrollBar.Maximum - LC
            Else
                VScrollBar.Value += Math.Abs(CNT)
            End If
        End If
    End Sub

    Private Sub M印刷設定_Frm_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Only the shared connection opened in Shown is released here; each monthly connection is
        ' already closed after use.
        If Cmd IsNot Nothing Then Cmd.Dispose()
        If Cnn IsNot Nothing Then Cnn.Close() : Cnn.Dispose()
        Me.Dispose()
    End Sub

End Class
