' 印刷シート: the handlers its form and buttons need and nothing held. A new 印刷シート is made for
' each print, after 印刷シート設定 has computed the month (Module_Calculate); Load fills the sheet from
' 患者シート and that calculation and builds the claim's print data, the navigation buttons work as
' 報告書シート's but close this sheet, and closing it writes the receipt fields back for データ保存.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class 印刷シート
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load runs in a fixed order. It copies the header labels from 患者シート, lists the eras, restores
    ''' the receipt fields from the K variables, shows the Z_ amounts, counts the visit days and
    ''' builds the claim print data. It then adds a tbl状態記入書 row from 傷病シート and last enables the
    ''' optional report buttons, whose rules read 傷病シート and 施術シート.
    ''' </summary>
    Private Sub 印刷シート_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lbl_当月度.Text = 患者シート.lbl_当月度.Text
        lbl_施術者名.Text = 患者シート.lbl_施術者名.Text

        lbl_患者ID.Text = 患者シート.患者ID.Text
        lbl_患者名.Text = 患者シート.患者名.Text
        lbl_保険種別.Text = 患者シート.保険種別.Text
        ' The label gets マ when massage is chosen on the patient sheet and 鍼 in every other case.
        lbl_施術別.Text = IIf(患者シート.Opt_マッサージ.Checked, "マ", "鍼")

        '領収日（年号は M_年号 の現在FLG 順）
        Cmd.CommandText = "SELECT * FROM [M_年号] WHERE 現在FLG>0 ORDER BY 現在FLG"
        ' Cmd and Rdr are shared, so the reader is closed before Cmd runs another command; an open
        ' reader keeps the connection busy.
        Rdr = Cmd.ExecuteReader
        Do While Rdr.Read
            領収年号.Items.Add(Rdr("年号名").ToString)
        Loop
        Rdr.Close()
        ' A saved era that is not among the current ones is added at the end of the list, so a
        ' receipt saved under an older era still shows that era.
        If Not String.IsNullOrEmpty(K領収書年号) AndAlso 領収年号.FindStringExact(K領収書年号) < 0 Then
            領収年号.Items.Add(K領収書年号)
        End If
        ' The saved era is selected when it is listed. Otherwise the first item is selected, which
        ' is the lowest 現在FLG because of the ORDER BY; an empty list leaves nothing selected.
        If 領収年号.FindStringExact(K領収書年号) >= 0 Then
            領収年号.SelectedIndex = 領収年号.FindStringExact(K領収書年号)
        ElseIf 領収年号.Items.Count > 0 Then
            領収年号.SelectedIndex = 0
        End If
        領収年.Text = K領収書年
        領収月.Text = K領収書月
        領収日.Text = K領収書日
        その他.Text = K領収書その他
        その他名称.Text = K領収書その他名称
        ' Any nonzero saved flag checks the box; only 0 leaves it clear.
        Chk_申請者名印字FLG.Checked = (K申請者名印字FLG <> 0)

        '料金（印刷シート設定の計算結果）
        lbl_施術回.Text = Z_施術日数.ToString
        lbl_往療回.Text = Z_往療日数.ToString
        lbl_施術金額.Text = FormatNumber(Z_施術金額, 0)
        lbl_往療金額.Text = FormatNumber(Z_往療金額, 0)
        lbl_特地金額.Text = FormatNumber(Z_特別地域金額, 0)
        lbl_施術報告書交付料.Text = FormatNumber(Z_施術報告書交付料, 0)
        lbl_合計金額.Text = FormatNumber(Z_施術総金額, 0)
        ' Z_負担割合 is shown in tenths, so a value of 1 reads "(1割)".
        lbl_負担割合.Text = "一部負担額 (" & Z_負担割合 & "割)"
        lbl_一部負担額.Text = FormatNumber(Z_一部負担金, 0)
        lbl_まる福負担額.Text = FormatNumber(Z_まる福負担金, 0)
        lbl_窓口負担額.Text = FormatNumber(Z_自己負担金, 0)

        '通所・訪問1～4 の日数、特別地域加算の回数
        Dim 条件 As String = "(患者ID='" & lbl_患者ID.Text.Replace("'", "''") & "')"
        ' Each Compute counts this patient's rows in tbl施術明細 for one 訪問FLG value from 0 to 4, and
        ' gives 0 when no row matches. Quotes in the ID are doubled so that the filter expression
        ' still parses.
        lbl_通所.Text = repDataSet.tbl施術明細.Compute("COUNT(日)", 条件 & " AND (訪問FLG=0)").ToString
        lbl_訪問1.Text = repDataSet.tbl施術明細.Compute("COUNT(日)", 条件 & " AND (訪問FLG=1)").ToString
        lbl_訪問2.Text = repDataSet.tbl施術明細.Compute("COUNT(日)", 条件 & " AND (訪問FLG=2)").ToString
        lbl_訪問3.Text = repDataSet.tbl施術明細.Compute("COUNT(日)", 条件 & " AND (訪問FLG=3)").ToString
        lbl_訪問4.Text = repDataSet.tbl施術明細.Compute("COUNT(日)", 条件 & " AND (訪問FLG=4)").ToString
        lbl_特地回.Text = repDataSet.tbl施術明細.Compute("COUNT(日)", 条件 & " AND (特別地域料金>0)").ToString

        'レセプト・施術録などの印刷データ
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        ' DoEvents lets the status text repaint before the long print-data build runs.
        Application.DoEvents()
        ' レセプト印刷データ作成 sets the reimbursement flag for this patient only when it applies (as
        ' 005_E clears it per patient), so the previous patient's flag is cleared first.
        Z_償還払FLG = 0
        Call レセプト印刷データ作成()
        lbl_償還払い.Visible = (Z_償還払FLG = 1)

        '状態記入書（傷病シートの状態欄から）
        With F傷病シート
            ' Values go in by column index 0 to 17, so this order must match the column order of
            ' tbl状態記入書.
            Dim dr状 As DataRow = repDataSet.tbl状態記入書.NewRow
            dr状(0) = lbl_患者ID.Text
            dr状(1) = .状態_評価年号.Text
            dr状(2) = .状態_評価年.Text.Trim
            dr状(3) = .状態_評価月.Text.Trim
            dr状(4) = .状態_評価日.Text.Trim
            dr状(5) = IIf(.状態_chk_筋麻痺.Checked, 1, 0)
            dr状(6) = IIf(.状態_chk_関節拘縮.Checked, 1, 0)
            ' Column 7 flags whether other symptoms exist. It is 1 only when the trimmed text is
            ' not blank, and column 8 holds that text.
            dr状(7) = IIf(String.IsNullOrEmpty(.状態_症状その他.Text.Trim), 0, 1)
            dr状(8) = .状態_症状その他.Text.Trim
            ' Each combo stores its SelectedIndex, which is -1 when nothing is selected.
            dr状(9) = .状態_寝返り.SelectedIndex
            dr状(10) = .状態_起き上がり.SelectedIndex
            dr状(11) = .状態_座位.SelectedIndex
            dr状(12) = .状態_立ち上がり.SelectedIndex
            dr状(13) = .状態_立位.SelectedIndex
            dr状(14) = .状態_痛みの強さ.SelectedIndex
            ' 2 means evaluated and 1 means not. The improvement index is stored only when
            ' evaluated and is otherwise 0, matching how 傷病シート disables 改善変化.
            dr状(15) = IIf(.状態_Opt_評価有り.Checked, 2, 1)
            dr状(16) = IIf(.状態_Opt_評価有り.Checked, .状態_改善変化.SelectedIndex, 0)
            dr状(17) = .状態_必要な理由.Text.Trim
            repDataSet.tbl状態記入書.Rows.Add(dr状)
        End With

        '施術報告書：交付する時
        If F報告書シート.chk_交付.Checked Then
            Btn_施術報告書.Enabled = True
        End If
        '往療内訳表：往療ありで 2024/09 月度まで
        If M月度 <= "2024/09/01" AndAlso 患者シート.Opt_往療あり.Checked Then
            ' The button is enabled only for months up to 2024/09/01 and only when the patient has
            ' home visits.
            Btn_往療内訳表.Enabled = True
        End If
        '状態記入書：初療から1年以上で、月16日以上の施術
        Dim 初療年月日 As Date
        ' If the first-treatment date does not parse, 施術数 is never counted and 状態記入書 stays
        ' disabled.
        If Date.TryParse(F傷病シート.初療年号.Text & F傷病シート.初療年.Text.Trim & "年" & F傷病シート.初療月.Text.Trim & "月" & F傷病シート.初療日.Text.Trim & "日",
                         CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, 初療年月日) Then
            ' Example with M月度 2025/04/01: 一年前 is 2024/04/01 and 期間終了 is 2025/05/01 minus one day
            ' from 2024/05/01, that is 2024/04/30. A first treatment before 2024/04/01 sums the
            ' 施術FLG values, a first treatment from 2024/04/01 to 2024/04/30 counts days, and any
            ' later date leaves 0.
            Dim 一年前 As Date = Date.Parse(M月度).AddYears(-1)
            Dim 期間終了 As Date = Date.Parse(M月度).AddMonths(-11).AddDays(-1)
            Dim 施術数 As Integer = 0
            With F施術シート
                If 初療年月日 < 一年前 Then
                    '施術Aの値の合計
                    For i As Integer = 0 To .Ctrl_日.Length - 1
                        ' This branch adds each checked day's 施術FLG value rather than 1, so one
                        ' day can count more than once.
                        If .Ctrl_施術A(i).Checked Then 施術数 += Integer.Parse(.Ctrl_施術FLG(i).Text)
                    Next
                ElseIf 初療年月日 <= 期間終了 Then
                    '初療日以降の施術日数
                    For i As Integer = 初療年月日.Day - 1 To .Ctrl_日.Length - 1
                        If .Ctrl_施術A(i).Checked Then 施術数 += 1
                    Next
                End If
            End With
            ' The button is enabled only at 16 or more, by whichever count applied.
            If 施術数 >= 16 Then
                Btn_状態記入書.Enabled = True
            End If
        End If
        ToolStripStatusLabel.Text = ""
    End Sub

    Private Sub 印刷シート_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Focus is set in Shown rather than Load because the controls can take focus only once the
        ' form is visible.
        Btn_全印刷.Focus()
    End Sub

    Private Sub 印刷シート_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter moves to the next control as Tab would. SuppressKeyPress stops the key
                ' from also reaching the active control.
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                e.SuppressKeyPress = True
            Case Keys.F4
                ' Alt+F4 is marked handled and sent through Btn_患者, so the patient sheet is shown
                ' and its name box gets focus.
                If e.Alt Then
                    e.Handled = True
                    Btn_患者.PerformClick()
                End If
            Case Keys.F5
                If e.Shift Then Btn_患者.PerformClick()
            Case Keys.F6
                If e.Shift Then Btn_傷病.PerformClick()
            Case Keys.F7
                If e.Shift Then Btn_保険証.PerformClick()
            Case Keys.F8
                If e.Shift Then Btn_報告書.PerformClick()
            Case Keys.F9
                If e.Shift Then Btn_施術.PerformClick()
            Case Keys.Escape
                Btn_全印刷.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' Every way of closing, including the navigation buttons' Me.Close, passes through here, so
    ''' the receipt fields are kept for データ保存 whichever path is taken.
    ''' </summary>
    Private Sub 印刷シート_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        '領収書の入力内容を共有変数へ（データ保存で保存）
        K領収書年号 = 領収年号.Text
        K領収書年 = 領収年.Text.Trim
        K領収書月 = 領収月.Text.Trim
        K領収書日 = 領収日.Text.Trim
        K領収書その他 = その他.Text.Trim
        K領収書その他名称 = その他名称.Text.Trim
        K申請者名印字FLG = IIf(Chk_申請者名印字FLG.Checked, 1, 0)
    End Sub

    Private Sub 印刷シート_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' No sheet is left hidden: without another sheet on screen, the patient sheet comes back.
        If Not (F傷病シート.Visible OrElse F保険証シート.Visible OrElse F報告書シート.Visible OrElse F施術シート.Visible) Then
            患者シート.Show()
        End If
    End Sub

    ''' <summary>
    ''' The patient sheet is shown before this sheet closes, so the FormClosed check has no effect
    ''' on this path.
    ''' </summary>
    Private Sub Btn_患者_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_患者.Click
        患者シート.Show()
        Me.Close()
        患者シート.患者名.Focus()
    End Sub

    Private Sub Btn_傷病_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_傷病.Click
        With F傷病シート
            .lbl_患者ID.Text = Me.lbl_患者ID.Text
            .lbl_患者名.Text = Me.lbl_患者名.Text
            .lbl_保険種別.Text = Me.lbl_保険種別.Text
            .lbl_施術別.Text = Me.lbl_施術別.Text
            ' Show comes before Close, so FormClosed finds 傷病シート visible and does not bring back
            ' the patient sheet. Focus is set once this sheet has closed.
            .Show()
            Me.Close()
            .発病年号.Focus()
        End With
    End Sub

    Private Sub Btn_保険証_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_保険証.Click
        With F保険証シート
            .lbl_患者ID.Text = Me.lbl_患者ID.Text
            .lbl_患者名.Text = Me.lbl_患者名.Text
            .lbl_保険種別.Text = Me.lbl_保険種別.Text
            .lbl_施術別.Text = Me.lbl_施術別.Text
            .lbl_続柄.Text = 患者シート.続柄.Text
            .lbl_まる福.Text = 患者シート.まる福.Text
            ' Only 保険種別 index 0 enables 後高_市町村名.
            If 患者シート.保険種別.SelectedIndex = 0 Then
                .後高_市町村名.Enabled = True
            Else
                .後高_市町村名.Enabled = False
            End If
            ' まる福 index 0 disables the まる福 group; any other selection enables it.
            If 患者シート.まる福.SelectedIndex = 0 Then
                .GroupBoxまる福.Enabled = False
            Else
                .GroupBoxまる福.Enabled = True
            End If
            .Show()
            Me.Close()
            .保険者番号.Focus()
        End With
    End Sub

    Private Sub Btn_報告書_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_報告書.Click
        With F報告書シート
            .lbl_患者ID.Text = Me.lbl_患者ID.Text
            .lbl_患者名.Text = Me.lbl_患者名.Text
            .lbl_保険種別.Text = Me.lbl_保険種別.Text
            .lbl_施術別.Text = Me.lbl_施術別.Text
            .Show()
            Me.Close()
            .chk_交付.Focus()
        End With
    End Sub

    Private Sub Btn_施術_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_施術.Click
        ' When 施術シート設定 returns False, this sheet stays open and nothing is passed on.
        If 施術シート設定() Then
            With F施術シート
                .lbl_患者ID.Text = Me.lbl_患者ID.Text
                .lbl_患者名.Text = Me.lbl_患者名.Text
                .lbl_保険種別.Text = Me.lbl_保険種別.Text
                If 患者シート.Opt_マッサージ.Checked Then
                    ' 施術別 is "0" for massage and "1" otherwise. For treatment other than massage,
                    ' the massage part counts are cleared.
                    .施術別.Text = "0"
                    .マ部位数1.Text = 患者シート.マッサージ部位数.Text
                    .マ部位数2.Text = 患者シート.マッサージ部位数2.Text
                Else
                    .施術別.Text = "1"
                    .マ部位数1.Text = ""
                    .マ部位数2.Text = ""
                End If
                Dim 初療日付 As DateTime
                If DateTime.TryParse(F傷病シート.初療年号.Text + F傷病シート.初療年.Text.Trim + "年" + F傷病シート.初療月.Text.Trim + "月" + F傷病シート.初療日.Text.Trim + "日", CI_jaJP, System.Globalization.DateTimeStyles.AssumeLocal, 初療日付) Then
                    ' 初検料 is allowed only when the first treatment falls in the same year and
                    ' month as M月度. Otherwise it is unchecked and disabled, and an unparsable date
                    ' leaves it unchanged.
                    If 初療日付.ToString("yyyy/MM") = DateTime.Parse(M月度).ToString("yyyy/MM") Then
                        .Chk_初検料.Enabled = True
                    Else
                        .Chk_初検料.Checked = False
                        .Chk_初検料.Enabled = False
                    End If
                End If
                .画面制御FLG.Text = "0"
                .Show()
                Me.Close()
                .転帰.Focus()
            End With
        End If
    End Sub

    ''' <summary>
    ''' At most one layout is checked, which Btn_レセプト relies on when choosing the file; red text
    ''' marks a non-standard one.
    ''' </summary>
    Private Sub rbtn_標準_CheckedChanged(ByVal Sender As Object, ByVal e As EventArgs) Handles rbtn_標準.CheckedChanged
        If Sender.Checked = True Then
            Me.rbtn_データ.Checked = False
            Me.rbtn_施術.Checked = False
        End If
    End Sub

    Private Sub rbtn_施術_CheckedChanged(ByVal Sender As Object, ByVal e As EventArgs) Handles rbtn_施術.CheckedChanged
        If Sender.Checked = True Then
            ' Unchecking the other two buttons fires their handlers, which reset their colour to
            ' ControlText.
            Sender.ForeColor = Color.Red
            rbtn_標準.Checked = False
            rbtn_データ.Checked = False
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub

    Private Sub rbtn_データ_CheckedChanged(ByVal Sender As Object, ByVal e As EventArgs) Handles rbtn_データ.CheckedChanged
        If Sender.Checked = True Then
            Sender.ForeColor = Color.Red
            rbtn_標準.Checked = False
            rbtn_施術.Checked = False
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub

    ''' <summary>
    ''' Prints the 個別印刷 group in order: 施術録（表面）, 施術録（裏面）, レセプト, and 往療内訳表 /
    ''' 状態記入書 when their buttons are enabled. Each report is asked for before printing: No skips
    ''' it, Cancel stops the series.
    ''' </summary>
    Private Sub Btn_全印刷_Click(sender As Object, e As EventArgs) Handles Btn_全印刷.Click
        '施術録（裏面）は領収日を印字する
        repDataSet.tblレセプト施術(0)("領収日_年号") = 領収年号.Text
        ' These receipt-date columns are written into row 0 of tblレセプト施術, so that row must already
        ' exist from the print-data build.
        repDataSet.tblレセプト施術(0)("領収日_年") = 領収年.Text.Trim
        repDataSet.tblレセプト施術(0)("領収日_月") = 領収月.Text.Trim
        repDataSet.tblレセプト施術(0)("領収日_日") = 領収日.Text.Trim

        Dim レセプト名 As String = "Rレセプト"
        If 余白設定読込("レセプト様式", "TYPE", 0) = 0 Then レセプト名 &= "旧様式"
        If M月度 <= "2024/09/01" Then レセプト名 &= "旧様式"
        ' Example: with TYPE 1, month 2024/10/01 and rbtn_データ, the report name is dRレセプト. With
        ' TYPE 0 and month 2024/09/01, both suffixes give Rレセプト旧様式旧様式. The Else branch covers
        ' rbtn_施術 and also the case where no button is checked.
        If rbtn_標準.Checked Then
        ElseIf rbtn_データ.Checked Then
            レセプト名 = "d" & レセプト名
        Else
            レセプト名 = "d" & レセプト名 & "施術"
        End If
        ' The stored flag is overwritten only while the checkbox is enabled; otherwise the value
        ' from the print-data build stays.
        If Chk_申請者名印字FLG.Enabled Then
            repDataSet.tblレセプト患者.Rows(0)("委任欄氏名FLG") = IIf(Chk_申請者名印字FLG.Checked, 1, 0)
        End If

        ' Each step stops the series when 全印刷処理 returns False. Choosing No returns True, so the
        ' next report still follows.
        If Not 全印刷処理("R施術録表面", "施術録（表面）", "施術録(表面)") Then Exit Sub
        If Not 全印刷処理("R施術録裏面", "施術録（裏面）", "施術録(裏面)") Then Exit Sub
        If Not 全印刷処理(レセプト名, "療養費支給申請書（レセプト）", "レセプト") Then Exit Sub
        If Btn_往療内訳表.Enabled Then
            往療内訳表データ作成(0)
            ' An empty margin name means no margin settings are read or applied.
            If Not 全印刷処理("R往療内訳表", "往療内訳表", "") Then Exit Sub
        End If
        If Btn_状態記入書.Enabled Then
            '頻回の月（Btn_状態記入書 と同じ）
            Dim D事業所記載日 As Date
            ' The parse result is ignored. A date that does not parse leaves D事業所記載日 at the
            ' default Date value, which is still passed on.
            Date.TryParse(患者シート.年号.Text & 患者シート.年.Text.Trim & "年" & 患者シート.月.Text.Trim & "月" & 患者シート.日.Text.Trim & "日",
                          CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, D事業所記載日)
            Dim D初診日 As Date
            If Date.TryParse(F傷病シート.初療年号.Text & F傷病シート.初療年.Text.Trim & "年" & F傷病シート.初療月.Text.Trim & "月" & F傷病シート.初療日.Text.Trim & "日",
                             CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, D初診日) Then
                状態記入書_頻回確認(lbl_患者名.Text, D事業所記載日.ToString("yyyy/M/d"), D初診日.ToString("yyyy/M/d"))
                With repDataSet.tbl状態記入書.Rows(0)
                    For i As Integer = 0 To 4
                        ' The test looks at entry 0 on every pass. So either all five slots copy
                        ' 年号, 年 and 月 from Z状態記入書頻回, or all five get only the era of M月度 formatted
                        ' with CI_jaJP.
                        If Not String.IsNullOrEmpty(Z状態記入書頻回(0).年号) Then
                            .Item("頻回年号" & (i + 1)) = Z状態記入書頻回(i).年号
                            .Item("頻回年" & (i + 1)) = Z状態記入書頻回(i).年
                            .Item("頻回月" & (i + 1)) = Z状態記入書頻回(i).月
                        Else
                            .Item("頻回年号" & (i + 1)) = Date.Parse(M月度).ToString("gg", CI_jaJP)
                        End If
                    Next
                End With
            End If
            If Not 全印刷処理("R状態記入書", "状態記入書", "") Then Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Prints one report of the series with the margins of its 余白設定 section (none when the
    ''' section is ""), and the parameters its own button sets. Returns False when the series is to
    ''' stop (Cancel, or margins that cannot be read).
    ''' </summary>
    Private Function 全印刷処理(ファイル名 As String, レポート名 As String, 余白名 As String) As Boolean
        ' The four slots hold top, left, bottom and right, in the same order as 余白キー.
        Dim 余白(3) As Double
        If 余白名 <> "" Then
            Dim 余白キー() As String = {"TOPMARGIN", "LEFTMARGIN", "BOTTOMMARGIN", "RIGHTMARGIN"}
            For i As Integer = 0 To 3
                余白(i) = 余白設定読込(余白名, 余白キー(i), 0)
                If 余白(i) = -1 Then
                    MessageBox.Show("INIファイル読み込みに失敗しました。(" & 余白キー(i) & ")", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            Next
        End If

        ToolStripStatusLabel.Text = レポート名 & "／レポート初期化中..."
        Application.DoEvents()
        Dim 続行 As Boolean = True
        ' Using disposes the report after each step, whether it was printed, skipped or cancelled.
        Using MyReport As New ReportDocument
            With MyReport
                .FileName = Report_Path & ファイル名 & ".rpt"
                .SetDataSource(repDataSet)
                .Refresh()
                If 余白名 <> "" Then
                    Dim po As PageMargins = .PrintOptions.PageMargins
                    po.topMargin = CInt(余白(0) * 10 * 56.6929)
                    po.leftMargin = CInt(余白(1) * 10 * 56.6929)
                    po.bottomMargin = CInt(余白(2) * 10 * 56.6929)
                    po.rightMargin = CInt(余白(3) * 10 * 56.6929)
                    .PrintOptions.ApplyPageMargins(po)
                End If
                ' Parameters are chosen by display name, so callers must pass these exact strings
                ' with full-width parentheses, while 余白名 uses half-width ones.
                Select Case レポート名
                    Case "施術録（表面）"
                        .SetParameterValue("会社名", M会社名1 & M会社名2)
                    Case "療養費支給申請書（レセプト）"
                        ' The full print sets 施術印字FLG to 0 in the main report and in its three
                        ' subreports, whereas the レセプト preview sets 1.
                        .SetParameterValue("印刷様式FLG", CInt(0))
                        .SetParameterValue("印刷様式FLG", CInt(0), "摘要")
                        .SetParameterValue("施術印字FLG", CInt(0))
                        .SetParameterValue("施術印字FLG", CInt(0), "マッサージ")
                        .SetParameterValue("施術印字FLG", CInt(0), "鍼灸")
                        .SetParameterValue("施術印字FLG", CInt(0), "施術日")
                    Case "往療内訳表"
                        .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
                        .SetParameterValue("月度（年）", Date.Parse(M月度).ToString("yy", CI_jaJP).TrimStart("0"c))
                        .SetParameterValue("月度（月）", Date.Parse(M月度).Month)
                End Select

                ' GetLastPageNumber formats the report to count its pages, and that count is shown
                ' as the number of sheets to prepare before the user chooses.
                Dim result As DialogResult = MessageBox.Show(レポート名 & "の印刷を開始します。" & vbCrLf & "用紙を [" & CStr(.FormatEngine.GetLastPageNumber(New ReportPageRequestContext())) & "枚] 準備して下さい。" & vbCrLf & vbCrLf & "※いいえを選択すると、この印刷を中止します。" & vbCrLf & "　キャンセルを選択すると、全印刷を中止します", "全印刷", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Asterisk)
                If result = DialogResult.Cancel Then
                    続行 = False
                ElseIf result = DialogResult.Yes Then
                    ToolStripStatusLabel.Text = レポート名 & "／印刷中..."
                    Application.DoEvents()
                    ' One uncollated copy is printed; a start and end page of 0 print every page.
                    .PrintToPrinter(1, False, 0, 0)
                End If
            End With
        End Using
        ToolStripStatusLabel.Text = ""
        ' Only Cancel returns False; Yes and No both let the series continue.
        Return 続行
    End Function

End Class
