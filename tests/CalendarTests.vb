Imports Xunit
Imports E_施術カレンダー入力
Imports Calc = E_施術カレンダー入力.Module_Calculate

''' <summary>
''' 003_E E_施術カレンダー入力: the month's treatment calendar, from the start. Loading a patient sits
''' behind the USB-key check of 患者ID_KeyDown, which refuses here: the tests run what follows the
''' check (患者データ読込) on patients made with SQL, then edit, check and save as a user does.
''' The installation's month is 2024/10 (the 1st a Tuesday, 31 days).
''' </summary>
Public Class CalendarTests

    ''' <summary>
    ''' The practitioner and two staff, and a massage patient of 後期高齢者 (負担割合 code 1 = 3割) with
    ''' まる福 重度障害者 paying 500 yen a month: 3 parts, a second set of 2, 変形徒手 on 2 limbs, 温罨法,
    ''' home visits from 自宅 (3.5 km) and 施設あおば (6.2 km, special area). First visit 2024/10/03;
    ''' consent 令和6年5月10日 to 令和6年10月31日 (5 months from a start up to the 15th).
    ''' </summary>
    Private Shared Sub AddPatient(install As TestInstall, id As String)
        install.Sql("UPDATE [M_機関] SET 施術者名='山田太郎', 所在地='岐阜市今沢町1' WHERE 機関ID=1")
        install.Sql("INSERT OR IGNORE INTO [M_機関（従事施術者）] VALUES (1,1,'佐藤花子','佐藤'), (1,2,'鈴木一郎','鈴木')")
        install.Sql("INSERT INTO [E_患者シート] (患者ID, 患者名, 施術種別, 保険種別ｺｰﾄﾞ, 負担割合, まる福種別, （まる福）自己負担, （まる福）自己負担額," &
                    " ﾏｯｻｰｼﾞ部位数, ﾏｯｻｰｼﾞ部位数2, 変形徒手肢数, 温罨法等, 往療種別, レセプト回数, 集計月度, 転帰, 機関ID, ﾃﾞｰﾀ登録日)" &
                    " VALUES (?,'岐阜一郎',0,1,1,2,2,500,3,2,2,1,1,1,'2024-10-01 00:00:00',1,1,'2024-09-01 00:00:00')", id)
        install.Sql("INSERT INTO [E_患者シート（傷病）] (患者ID, 初療年月日, 傷病名, 施術経過所見," &
                    " 同意要加療期間_自（年号）, 同意要加療期間_自（年）, 同意要加療期間_自（月）, 同意要加療期間_自（日）," &
                    " 同意要加療期間_至（年号）, 同意要加療期間_至（年）, 同意要加療期間_至（月）, 同意要加療期間_至（日）)" &
                    " VALUES (?,'2024-10-03 00:00:00','腰痛症','経過良好','令和',6,5,10,'令和',6,10,31)", id)
        install.Sql("INSERT INTO [E_患者シート（往療）] (患者ID, 行, 前患家名, 住所, 距離, 特別地域FLG) VALUES (?,1,'自宅','岐阜市2-2',3.5,0), (?,2,'施設あおば','岐阜市3-3',6.2,1)", id, id)
    End Sub

    ''' <summary>Starts E_施術カレンダー入力's main window as the program does (its My.Forms instance).</summary>
    Private Shared Function Start() As 施術カレンダー入力
        Dim f As 施術カレンダー入力 = E_施術カレンダー入力.My.MyProject.Forms.施術カレンダー入力
        f.Show()
        Pump()
        Return f
    End Function

    ''' <summary>患者ID + Enter as far as the key check (the ID padded, the screen cleared), then the load that follows it.</summary>
    Private Shared Sub Load(f As 施術カレンダー入力, id As String)
        f.患者ID.Text = id
        f.画面クリア()
        f.患者データ読込()
        Pump()
    End Sub

    Private Shared Function Save(f As 施術カレンダー入力) As List(Of String)
        Using answers As New Answerer()
            KeyDown(f, Keys.F12)
            Return answers.Messages
        End Using
    End Function

    Private Shared Sub Finish(f As 施術カレンダー入力)
        Using New Answerer()
            f.Close()
            Pump()
        End Using
    End Sub

    <Fact>
    Public Sub Start_ShowsPractitionerMonthStaffAndTheMonthsCalendar()
        Using install As New TestInstall()
            AddPatient(install, "0001")
            Dim f = Start()
            Try
                Assert.Equal("山田太郎", f.lbl_施術者名.Text)
                Assert.Equal(" [ 令和6年10月分 ]", f.lbl_当月度.Text)
                Assert.Equal("1：佐藤" & vbCrLf & "2：鈴木" & vbCrLf, f.lbl_施術者番号1.Text)
                Assert.Equal("山田太郎", Module_ALL.M従事施術者名(0))
                Assert.Equal(31, f.Ctrl_日.Length)
                ' 10/1 is a Tuesday: two blank cells, then Sunday 10/6 starts the second row in maroon
                Assert.Equal(f.Ctrl_日(5).Left + 2 * (f.KH日.Width - 1), f.Ctrl_日(0).Left)
                Assert.Equal(Color.Maroon, f.Ctrl_日(5).ForeColor)
                Assert.Equal(12, f.集計月度.Items.Count)
                Assert.Equal("令和6年10月分", f.集計月度.Items(0))
                Assert.Equal("令和7年9月分", f.集計月度.Items(11))
                ' each day's label lies behind the day's toggles, place and staff boxes
                For d As Integer = 0 To 30
                    Dim back = f.Controls.GetChildIndex(f.Ctrl_日(d))
                    For Each c As Control In {f.Ctrl_施術A(d), f.Ctrl_施術B(d), f.Ctrl_施術C(d), f.Ctrl_訪問(d), f.Ctrl_前患家名(d), f.Ctrl_施術者番号(d)}
                        Assert.True(f.Controls.GetChildIndex(c) < back, c.Name)
                    Next
                Next
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub LoadKeys_EmptyIdIsAskedForAndTheKeyCheckRefusesEnterAndSearch()
        Using install As New TestInstall()
            AddPatient(install, "0001")
            Dim f = Start()
            Try
                Using answers As New Answerer()
                    f.患者ID.Text = " "
                    KeyDown(f.患者ID, Keys.Enter)
                    f.患者ID.Text = "1"
                    KeyDown(f.患者ID, Keys.Enter)
                    Assert.Equal("0001", f.患者ID.Text)
                    answers.Picks.Enqueue("0001")
                    f.患者ID.Text = ""
                    f.Btn_検索.PerformClick()
                    Assert.Equal("0001", f.患者ID.Text)
                    Assert.Equal({"入力エラー|[患者ID]を確認して下さい。", "USBキー認証エラー", "USBキー認証エラー"},
                                 answers.Messages.Select(Function(m) If(m.StartsWith("USB"), m.Split("|"c)(0), m)))
                End Using
                Assert.Equal("", f.lbl_患者名.Text)
                Assert.True(f.患者ID.Enabled)
                Assert.False(f.Btn_保存.Enabled)
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Load_FillsHeaderAndCalendarFromTheSavedMonth()
        Using install As New TestInstall()
            AddPatient(install, "0001")
            install.Sql("INSERT INTO [E_患者シート（施術）] (患者ID, 施術A3, 施術A10, 施術B10, 施術C10, 前患家名10, 往療施術者10, 訪問施術10) VALUES ('0001',1,2,1,1,'自宅',1,2)")
            install.Sql("UPDATE [E_患者シート] SET 転帰=2, 集計月度='2024-12-01 00:00:00', レセプト回数=7, 返戻FLG=2, 連続発行FLG=1 WHERE 患者ID='0001'")
            Dim f = Start()
            Try
                Load(f, "0001")
                Assert.Equal("岐阜一郎", f.lbl_患者名.Text)
                Assert.Equal("腰痛症", f.lbl_傷病名.Text)
                Assert.Equal(1, f.転帰.SelectedIndex)
                Assert.Equal("令和6年12月分", f.集計月度.Text)
                Assert.Equal("7", f.提出回数.Text)
                Assert.True(f.Chk_返戻保.Checked)
                Assert.Equal("連続印刷 ON", f.Btn_連続発行.Text)
                Assert.True(f.Chk_初検料.Enabled)
                Assert.Equal("経過良好", f.経過所見.Text)
                Assert.Equal({"2", "2", "500"}, {f.dbまる福種別.Text, f.dbまる福自己負担.Text, f.dbまる福自己負担額.Text})
                Assert.Equal({"－", "施術所", "自宅", "施設あおば"}, f.Ctrl_前患家名(0).Items.Cast(Of String))
                ' day 3: the first set (３ parts), no place yet; day 10: the second set (２), 変, 温, 自宅 as 訪２ by staff 1
                Assert.Equal({True, False, False}, {f.Ctrl_施術A(2).Checked, f.Ctrl_施術B(2).Checked, f.Ctrl_施術C(2).Checked})
                Assert.Equal("３", f.Ctrl_施術A(2).Text)
                Assert.Equal(-1, f.Ctrl_前患家名(2).SelectedIndex)
                Assert.Equal(Color.IndianRed, f.Ctrl_日(2).BackColor)
                Assert.Equal({True, True, True}, {f.Ctrl_施術A(9).Checked, f.Ctrl_施術B(9).Checked, f.Ctrl_施術C(9).Checked})
                Assert.Equal({"２", "変", "温"}, {f.Ctrl_施術A(9).Text, f.Ctrl_施術B(9).Text, f.Ctrl_施術C(9).Text})
                Assert.Equal("自宅", f.Ctrl_前患家名(9).Text)
                Assert.True(f.Ctrl_訪問(9).Checked)
                Assert.Equal("訪２", f.Ctrl_訪問(9).Text)
                Assert.Equal("1", f.Ctrl_施術者番号(9).Text)
                Assert.False(f.Ctrl_施術A(4).Checked)
                Assert.Equal({"2", "1"}, {f.lbl_施術日数.Text, f.lbl_往療日数.Text})
                Assert.Equal(1, f.DataGridView.RowCount)
                Assert.Equal({"自宅", "岐阜市2-2", "3.5", "1"}, Enumerable.Range(0, 4).Select(Function(c) CStr(f.DataGridView.Item(c, 0).Value)))
                Assert.False(f.患者ID.Enabled)
                Assert.True(f.Btn_保存.Enabled)
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    ''' <summary>A patient without an injury row (no first-visit day): loaded, and a day's save asks for the consent period.</summary>
    <Fact>
    Public Sub Load_APatientWithoutAnInjuryRow_LoadsAndSaveAsksForTheConsentPeriod()
        Using install As New TestInstall()
            AddPatient(install, "0001")
            install.Sql("DELETE FROM [E_患者シート（傷病）]")
            Dim f = Start()
            Try
                Load(f, "0001")
                Assert.Equal("岐阜一郎", f.lbl_患者名.Text)
                Assert.False(f.Chk_初検料.Enabled)
                Click(f.Ctrl_施術A(2))
                f.Ctrl_前患家名(2).SelectedIndex = 1
                Click(f.Ctrl_施術C(2))
                Assert.StartsWith("入力エラー|[施術日]が [要加療期間]未満です。", Save(f).Last())
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The consent rule of the load: the period ends with the month 5 months after a start up to the
    ''' 15th, 6 after a later start (2 and 3 before 2018/10); another end is refused, or asked about
    ''' when 加療期間許可FLG or 同意期間の指定FLG is set.
    ''' </summary>
    <Theory>
    <InlineData("令和", 6, 5, 10, "令和", 6, 10, 31, 0, 0, DialogResult.None, "", True)>
    <InlineData("令和", 6, 5, 20, "令和", 6, 11, 30, 0, 0, DialogResult.None, "", True)>
    <InlineData("令和", 6, 5, 20, "令和", 6, 10, 31, 0, 0, DialogResult.OK, "入力エラー", False)>
    <InlineData("平成", 30, 7, 20, "平成", 30, 10, 31, 0, 0, DialogResult.None, "", True)>
    <InlineData("令和", 6, 5, 20, "令和", 6, 10, 31, 1, 0, DialogResult.Yes, "入力確認", True)>
    <InlineData("令和", 6, 5, 20, "令和", 6, 10, 31, 0, 1, DialogResult.No, "入力確認", False)>
    Public Sub Load_ConsentPeriodMustEndAsTheRuleSays(sEra As String, sY As Integer, sM As Integer, sD As Integer,
                                                      eEra As String, eY As Integer, eM As Integer, eD As Integer,
                                                      allow As Integer, fixedPeriod As Integer, answer As DialogResult, caption As String, loaded As Boolean)
        Using install As New TestInstall()
            AddPatient(install, "0001")
            install.Sql("UPDATE [E_患者シート（傷病）] SET 同意要加療期間_自（年号）=?, 同意要加療期間_自（年）=?, 同意要加療期間_自（月）=?, 同意要加療期間_自（日）=?," &
                        " 同意要加療期間_至（年号）=?, 同意要加療期間_至（年）=?, 同意要加療期間_至（月）=?, 同意要加療期間_至（日）=?, 加療期間許可FLG=?, 同意期間の指定FLG=?",
                        sEra, sY, sM, sD, eEra, eY, eM, eD, allow, fixedPeriod)
            Dim f = Start()
            Try
                Using answers As New Answerer(answer)
                    Load(f, "0001")
                    Assert.Equal(If(caption = "", New String() {}, {caption}), answers.Captions)
                End Using
                Assert.Equal(If(loaded, "岐阜一郎", ""), f.lbl_患者名.Text)
                Assert.Equal(loaded, f.Btn_保存.Enabled)
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Edit_TogglesPlacesVisitsCountsEnlargeAndReset()
        Using install As New TestInstall()
            AddPatient(install, "0001")
            Dim f = Start()
            Try
                Load(f, "0001")
                ' massage A cycles ３ (first set) → ２ (second set) → off; A brings 変 and 温 along and the place 施術所
                Click(f.Ctrl_施術A(4))
                Assert.Equal({"３", "1"}, {f.Ctrl_施術A(4).Text, f.Ctrl_施術FLG(4).Text})
                Assert.Equal({True, True, True}, {f.Ctrl_施術A(4).Checked, f.Ctrl_施術B(4).Checked, f.Ctrl_施術C(4).Checked})
                Assert.Equal("施術所", f.Ctrl_前患家名(4).Text)
                Assert.True(f.Ctrl_施術者番号(4).Visible)
                Click(f.Ctrl_施術A(4))
                Assert.Equal({"２", "2"}, {f.Ctrl_施術A(4).Text, f.Ctrl_施術FLG(4).Text})
                Assert.True(f.Ctrl_施術A(4).Checked)
                Click(f.Ctrl_施術A(4))
                Assert.Equal({"マ", "0"}, {f.Ctrl_施術A(4).Text, f.Ctrl_施術FLG(4).Text})
                Assert.Equal({False, False, False, False}, {f.Ctrl_施術A(4).Checked, f.Ctrl_施術B(4).Checked, f.Ctrl_施術C(4).Checked, f.Ctrl_前患家名(4).Visible})
                ' 変 alone brings A
                Click(f.Ctrl_施術B(6))
                Assert.True(f.Ctrl_施術A(6).Checked)
                ' a place at a distance makes the day a home visit: 訪１, then clicks cycle 訪２ … 訪４ → 訪問 → 訪１
                f.Ctrl_前患家名(6).SelectedIndex = 2
                Assert.Equal({"True", "True", "訪１"}, {f.Ctrl_訪問(6).Visible.ToString, f.Ctrl_訪問(6).Checked.ToString, f.Ctrl_訪問(6).Text})
                Dim seen As New List(Of String)
                For i As Integer = 1 To 5
                    Click(f.Ctrl_訪問(6))
                    seen.Add(f.Ctrl_訪問(6).Text & If(f.Ctrl_訪問(6).Checked, "+", "-"))
                Next
                Assert.Equal({"訪２+", "訪３+", "訪４+", "訪問-", "訪１+"}, seen)
                f.Ctrl_施術者番号(6).Text = "2"
                Click(f.Ctrl_施術A(11))
                f.Ctrl_前患家名(11).SelectedIndex = 3
                Assert.Equal({"2", "2"}, {f.lbl_施術日数.Text, f.lbl_往療日数.Text})
                Assert.Equal({"自宅 1", "施設あおば 1"}, f.DataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & " " & r.Cells(3).Value))
                f.Btn_拡大表示.PerformClick()
                Assert.Equal(254, f.DataGridView.Height)
                f.Btn_拡大表示.PerformClick()
                Assert.Equal(128, f.DataGridView.Height)
                Using New Answerer(DialogResult.Yes)
                    f.Btn_リセット.PerformClick()
                End Using
                Assert.Equal({False, False, False}, {f.Ctrl_施術A(6).Checked, f.Ctrl_訪問(6).Checked, f.Ctrl_前患家名(11).Visible})
                Assert.Equal({"0", "0", "", "0"}, {f.lbl_施術日数.Text, f.lbl_往療日数.Text, f.Ctrl_施術者番号(6).Text, f.DataGridView.RowCount.ToString})
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub HeaderFields_AreKeptAndSaved()
        Using install As New TestInstall()
            AddPatient(install, "0001")
            Dim f = Start()
            Try
                Load(f, "0001")
                f.転帰.SelectedIndex = 2
                f.集計月度.SelectedIndex = 0
                Assert.False(f.Chk_返戻会.Enabled)
                f.集計月度.SelectedIndex = 2
                f.Chk_返戻会.Checked = True
                f.Chk_返戻保.Checked = True
                Assert.False(f.Chk_返戻会.Checked)
                f.提出回数.Text = "12"
                f.Chk_初検料.Checked = True
                f.Chk_施術終了.Checked = True
                f.Btn_連続発行.Checked = True
                Assert.Equal("連続印刷 ON", f.Btn_連続発行.Text)
                f.経過所見.Text = "a" & New String("あ"c, 400)     ' byte 800 is the lead byte of the 400th あ
                Assert.Equal("a" & New String("あ"c, 399), f.経過所見.Text)
                f.経過所見.Text = New String("あ"c, 401)
                Assert.Equal(New String("あ"c, 400), f.経過所見.Text)
                KeyDown(f.経過所見, Keys.F4)
                Assert.Equal(f.lbl_曜日.Top, f.経過所見.Top)
                KeyDown(f.経過所見, Keys.F4)
                Assert.Equal(f.lbl_経過所見.Top, f.経過所見.Top)
                Assert.Equal({"保存|データ保存しますが、よろしいですか？"}, Save(f))
                Dim p = install.Query("SELECT 転帰, 集計月度, レセプト回数, 返戻FLG, 初検料FLG, 施術終了FLG, 連続発行FLG FROM [E_患者シート]").Rows(0)
                Assert.Equal({"3", "2024/12/01 0:00:00", "12", "2", "1", "1", "1"}, p.ItemArray.Select(Function(v) Convert.ToString(v)))
                Assert.Equal(New String("あ"c, 400), install.Scalar("SELECT 施術経過所見 FROM [E_患者シート（傷病）]"))
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Day 3: ３ parts at the clinic with 変形徒手 (1350 + 2×470 = 2290). Day 10: the second set (2
    ''' parts) at 自宅 as 訪２ with 変 and 温 (2050 + 940 + 180 = 3170, no travel fee from 2024/10).
    ''' Day 17: ３ parts with 温 at 施設あおば, 6.2 km, no home-visit fee (1350 + 180 + 2300 travel +
    ''' 250 special area = 4080). Total 9540; 3割 = 2862, rounded up (MONTH=1) to 2870; まる福 pays all
    ''' but 500 a month, charged to the first day (3割 of 2290 = 687, cut to 680: 500 own, 180 まる福).
    ''' </summary>
    <Fact>
    Public Sub FeeCheck_PreviewsTheMonthsFeesOfTheCalendarOnScreen()
        Using install As New TestInstall()
            AddPatient(install, "0001")
            Dim f = Start()
            Try
                Load(f, "0001")
                Click(f.Ctrl_施術A(2))
                Click(f.Ctrl_施術C(2))
                Click(f.Ctrl_施術A(9))
                Click(f.Ctrl_施術A(9))
                f.Ctrl_前患家名(9).SelectedIndex = 2
                Click(f.Ctrl_訪問(9))
                Click(f.Ctrl_施術A(16))
                Click(f.Ctrl_施術B(16))
                f.Ctrl_前患家名(16).SelectedIndex = 3
                For i As Integer = 1 To 4
                    Click(f.Ctrl_訪問(16))
                Next
                Dim report As ReportShot
                Using answers As New Answerer()
                    f.Btn_金額確認.PerformClick()
                    report = answers.Reports.Single()
                End Using
                Dim days = report.Tables("tbl施術明細").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", {r("日"), r("料金1"), r("料金2"), r("料金3"), r("往療料金"), r("特別地域料金"), r("訪問FLG"), r("合計金額"), r("まる福負担額")}.Select(Function(v) CDec(v).ToString("0"))))
                Assert.Equal({"3 1350 940 0 0 0 0 2290 180", "10 2050 940 180 0 0 2 3170 950", "17 1350 0 180 2300 250 0 4080 1220"}, days)
                Assert.Equal({"岐阜市今沢町1", "岐阜市2-2", "岐阜市3-3"}, report.Tables("tbl施術明細").Rows.Cast(Of DataRow).Select(Function(r) CStr(r("往療住所"))))
                Dim claim = report.Tables("tblレセプト施術").Rows(0)
                Assert.Equal({9540D, 2870D}, {CDec(claim("施術合計額")), CDec(claim("一部負担金"))})
                Assert.Equal(500D, Calc.Z_自己負担金)
                Assert.Equal("岐阜一郎", report.Tables("tblレセプト患者").Rows(0)("患者名"))
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' F12 on a calendar with a fault per check, each mended in turn: a treatment before the first
    ''' visit, 提出回数 0, a visit day without a place, 変 with 温, an unknown staff number; then staff
    ''' 0 (the practitioner) passes and the three tables are written.
    ''' </summary>
    <Fact>
    Public Sub Save_RefusesEachFaultThenWritesThePatientsMonth()
        Using install As New TestInstall()
            AddPatient(install, "0001")
            install.Sql("INSERT INTO [E_患者シート（施術）] (患者ID, 施術A20, 前患家名20) VALUES ('0001', 1, '施術所')")
            Dim f = Start()
            Try
                Load(f, "0001")
                Click(f.Ctrl_施術A(1))
                f.提出回数.Text = "0"
                Assert.StartsWith("入力エラー|[施術日]を確認してください。", Save(f).Last())
                Click(f.Ctrl_施術A(1))
                Click(f.Ctrl_施術A(1))
                Click(f.Ctrl_施術A(2))
                Assert.Equal("入力エラー|[提出回数]を確認してください。", Save(f).Last())
                f.提出回数.Text = "3"
                f.Ctrl_前患家名(2).SelectedIndex = -1
                Assert.StartsWith("入力エラー|[前患家名]を確認してください。" & vbCrLf & "（3日", Save(f).Last())
                f.Ctrl_前患家名(2).SelectedIndex = 2
                Assert.StartsWith("入力エラー|[温罨法]を確認してください。（3日）", Save(f).Last())
                Click(f.Ctrl_施術C(2))
                f.Ctrl_施術者番号(2).Text = "5"
                Assert.StartsWith("入力エラー|[往療施術者]を確認してください。", Save(f).Last())
                f.Ctrl_施術者番号(2).Text = "0"
                Assert.Equal(0L, CLng(install.Scalar("SELECT 施術A3 FROM [E_患者シート（施術）]")))
                Assert.Equal({"保存|データ保存しますが、よろしいですか？"}, Save(f))
                Assert.True(f.患者ID.Enabled)

                Dim p = install.Query("SELECT レセプト回数, [領収書（年号）], [領収書（年）], [領収書（月）], [領収書（日）] FROM [E_患者シート]").Rows(0)
                Assert.Equal({"3", "令和", "6", "10", "20"}, p.ItemArray.Select(Function(v) Convert.ToString(v)))
                Dim t = install.Query("SELECT * FROM [E_患者シート（施術）]")
                Assert.Equal(1, t.Rows.Count)
                Dim r = t.Rows(0)
                Assert.Equal({"1", "1", "0", "自宅", "0", "1"}, {r("施術A3"), r("施術B3"), r("施術C3"), r("前患家名3"), r("往療施術者3"), r("訪問施術3")}.Select(Function(v) Convert.ToString(v)))
                Assert.Equal({"1", "施術所", "0"}, {r("施術A20"), r("前患家名20"), r("施術A2")}.Select(Function(v) Convert.ToString(v)))
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' A saved 変 without マ, then no treatment at all while the report is issued, then treatment
    ''' past the consent period (to 2024/09/30, 加療期間許可FLG 0): each refused, nothing written.
    ''' </summary>
    <Fact>
    Public Sub Save_RefusesBWithoutAReportWithoutTreatmentAndDaysPastConsent()
        Using install As New TestInstall()
            AddPatient(install, "0001")
            install.Sql("UPDATE [E_患者シート] SET 温罨法等=0, 往療種別=0")
            install.Sql("UPDATE [E_患者シート（傷病）] SET 初療年月日='2024-04-10 00:00:00', 施術報告書交付FLG=1, 同意要加療期間_自（月）=4, 同意要加療期間_至（月）=9, 同意要加療期間_至（日）=30")
            install.Sql("INSERT INTO [E_患者シート（施術）] (患者ID, 施術B10) VALUES ('0001', 1)")
            Dim f = Start()
            Try
                Load(f, "0001")
                Assert.StartsWith("入力エラー|[変形徒手矯正術]を確認してください。（10日）", Save(f).Last())
                Click(f.Ctrl_施術B(9))
                Assert.StartsWith("入力エラー|[施術報告書]を確認してください。", Save(f).Last())
                Click(f.Ctrl_施術A(9))
                Click(f.Ctrl_施術B(9))
                Assert.StartsWith("入力エラー|[施術日]が [要加療期間]を超えています。", Save(f).Last())
                Assert.Equal(1L, CLng(install.Scalar("SELECT 施術B10 FROM [E_患者シート（施術）]")))
            Finally
                Finish(f)
            End Try
        End Using
    End Sub
End Class
