Imports Xunit
Imports E_連続印刷

''' <summary>
''' 005_E E_連続印刷: a patient's papers one by one and the month's papers in a batch, from the start, on
''' patients of practitioner 1 as the patient and calendar sheets leave them: 0001 青木 国保 massage with
''' 往療 and a 施術報告書, 0002 伊藤 後期 鍼灸, 0003 上田 協会 first treated 2023/05 with 16 days (a
''' 状態記入書), all three in the batch (連続発行FLG=1); 0004 江本 国保 with a 施術報告書, not in the batch.
''' </summary>
Public Class SerialPrintTests

    ''' <summary>
    ''' Each UPDATE after the Patient calls only changes rows those calls inserted, so the inserts
    ''' must come first; an UPDATE on a patient with no row would match nothing and silently leave
    ''' the data as it was.
    ''' </summary>
    Private Shared Function MakeInstall(Optional month As String = "202410") As TestInstall
        Dim install As New TestInstall(month)
        ' This name on institution 1 is what the form's practitioner label shows once Start has
        ' loaded it.
        install.Sql("UPDATE [M_機関] SET 施術者名='鈴木一郎', 所在地='岐阜県岐阜市1-1' WHERE 機関ID=1")
        ' Arguments after the kana are the insurance code, the needle flag, the batch flag, the
        ' first-visit date and the treatment days; here 0001 is massage (needle 0), in the batch
        ' (1), treated on days 3, 10 and 17.
        Patient(install, "0001", "青木太郎", "ｱｵｷﾀﾛｳ", 2, 0, 1, "2024-04-01", {3, 10, 17})
        Patient(install, "0002", "伊藤花子", "ｲﾄｳﾊﾅｺ", 1, 1, 1, "2024-10-02", {2, 9})
        ' Enumerable.Range(1, 16) yields the days 1 to 16, so 0003 is treated on each of the
        ' month's first sixteen days.
        Patient(install, "0003", "上田次郎", "ｳｴﾀﾞｼﾞﾛｳ", 4, 0, 1, "2023-05-10", Enumerable.Range(1, 16).ToArray())
        ' Batch flag 0 keeps 0004 out of every batch count, yet it still gets sheets, so the
        ' scroll bar and the search can reach it.
        Patient(install, "0004", "江本三郎", "ｴﾉﾓﾄｻﾌﾞﾛｳ", 2, 0, 0, "2024-04-01", {5})
        ' 0001: 往療 from the clinic (2.5 km) on the 10th, a 訪問施術 from it on the 3rd
        install.Sql("UPDATE [E_患者シート] SET 往療種別=1, 施術所距離=2.5 WHERE 患者ID='0001'")
        ' The digit suffixes are day-of-month columns, matching days 3 and 10 passed to Patient
        ' for 0001; the 10th gets only the previous-place name, the 3rd also the 訪問施術 flag.
        install.Sql("UPDATE [E_患者シート（施術）] SET 前患家名3='施術所', 訪問施術3=1, 前患家名10='施術所' WHERE 患者ID='0001'")
        ' Both 0001 and 0004 get the report flag, but only 0001 is in the batch, so the batch
        ' count for 施術報告書 stays 1 until 0004 is put in.
        install.Sql("UPDATE [E_患者シート（傷病）] SET 施術報告書交付FLG=1 WHERE 患者ID IN ('0001', '0004')")
        ' Patient leaves 鍼灸施術内容ｺｰﾄﾞ unset, so the needle patient's content code is filled in here.
        install.Sql("UPDATE [E_患者シート] SET 鍼灸施術内容ｺｰﾄﾞ=3 WHERE 患者ID='0002'")
        Return install
    End Function

    ''' <summary>
    ''' Inserts one row into each of the four patient sheet tables, keyed by the same ID, then
    ''' records the treatment days through Treat, so every patient has a complete set of sheets
    ''' before the form reads them.
    ''' </summary>
    Private Shared Sub Patient(install As TestInstall, id As String, name As String, kana As String, insurance As Integer,
                               needle As Integer, batch As Integer, first As String, days As Integer())
        ' Placeholders are positional: the values follow the column list with 負担割合, 続柄 and 機関ID as
        ' literals, and ﾏｯｻｰｼﾞ部位数 is 1 - needle, so a needle patient (1) gets 0 massage parts and
        ' a massage patient (0) gets 1.
        install.Sql("INSERT INTO [E_患者シート] (患者ID, 患者名, ﾌﾘｶﾞﾅ, 施術種別, 保険種別ｺｰﾄﾞ, 負担割合, ﾏｯｻｰｼﾞ部位数, 連続発行FLG, 続柄, 機関ID, 集計月度) " &
                    "VALUES (?, ?, ?, ?, ?, 1, ?, ?, '本人', 1, ?)", id, name, kana, needle, insurance, 1 - needle, batch, install.Month.ToString("yyyy-MM-dd HH:mm:ss"))
        ' Substring(8) keeps the two-digit day of a yyyy-MM-dd string, so a first value ending in
        ' -10 stores 10 in the day column, while the full column gets a midnight time appended.
        install.Sql("INSERT INTO [E_患者シート（傷病）] (患者ID, 初療年月日, [初療年月日（日）]) VALUES (?, ?, ?)", id, first & " 00:00:00", CInt(first.Substring(8)))
        ' Every patient shares the same insurer number and address; only the insurance type code
        ' set above tells the groups apart.
        install.Sql("INSERT INTO [E_患者シート（保険証）] (患者ID, 保険者番号, 住所) VALUES (?, '212001', '岐阜市5')", id)
        install.Sql("INSERT INTO [E_患者シート（人体図）] (患者ID, 前体幹) VALUES (?, 1)", id)
        ' Treat writes straight to the data file, so it runs after the sheet rows for this ID
        ' exist.
        TestInstall.Treat(install.DataFile, id, days)
    End Sub

    ''' <summary>
    ''' Creates a fresh form and shows it, and then runs Pump before returning, so the tests read
    ''' the controls only after the form has been shown.
    ''' </summary>
    Private Shared Function Start() As 連続印刷
        ' As in a new process: the designer's scroll bar runs its handler before Load opens the database.
        Module_ALL.Cmd = Nothing
        Dim f As New 連続印刷()
        f.Show()
        Pump()
        Return f
    End Function

    ''' <summary>The batch items' counts in tab order, "-" marking a disabled item.</summary>
    Private Shared Function Counts(f As 連続印刷) As String
        ' For each of the eleven items in the listed order, it reads lbl_枚数_<item> without its 枚
        ' suffix and appends "-" when Chk_<item> is disabled; in the first test "1-" for 往療内訳表
        ' means one sheet but a disabled box, and "0-" an empty, disabled group. Controls(name)
        ' looks only at the form's direct children.
        Return String.Join(" ", {"施術録表", "施術録裏", "施術報告書", "往療内訳表", "状態記入書", "国保", "退職者", "後高", "協会", "組合", "共済"}.Select(
            Function(n) f.Controls("lbl_枚数_" & n).Text.Replace("枚", "") & If(f.Controls("Chk_" & n).Enabled, "", "-")))
    End Function

    ''' <summary>
    ''' DataTable.Select with an empty filter returns every row; a filter such as "印刷FLG=1" keeps
    ''' only the matching rows, whose IDs are joined with spaces in the order Select returns them.
    ''' </summary>
    Private Shared Function Ids(shot As ReportShot, table As String, Optional filter As String = "") As String
        Return String.Join(" ", shot.Tables(table).Select(filter).Select(Function(r) r("患者ID").ToString))
    End Function

    <Fact>
    Public Sub Start_CountsPerItem_FirstPatient_PrintStyleAndOldFormCaptions()
        Using install = MakeInstall()
            ' The INI values are written before Start, so they are already in place when the form
            ' is created and loads.
            install.WriteIni("余白設定.INI", "印刷様式", "PATTERN", "2")
            install.WriteIni("余白設定.INI", "レセプト様式", "TYPE", "0")
            Dim f = Start()
            Try
                ' Expected counts: 3 and 3 for the two 施術録 sides (three batch patients), 1 each
                ' for 施術報告書 and 状態記入書, then 1 per group that has a batch patient, while the empty
                ' groups show 0 and are disabled.
                Assert.Equal({" [ 令和6年10月分 ]", "鈴木一郎", ""}, {f.lbl_当月度.Text, f.lbl_施術者名.Text, f.ToolStripStatusLabel.Text})
                ' 往療内訳表 is struck out after 2024/09; 0004 is not in the batch
                Assert.Equal("3 3 1 1- 1 1 0- 1 1 0- 0-", Counts(f))
                Assert.True(f.rbtn_施術.Checked)
                Assert.Equal({"連続印刷 【旧様式】", "レセプト【旧様式】"}, {f.lbl_連続印刷見出.Text, f.Btn_レセプト.Text})
                ' the first of the four patients in フリガナ order
                Assert.Equal({"0001", "青木太郎", "国民健保", "マ"}, {f.txt_患者ID.Text, f.lbl_患者名.Text, f.lbl_保険種別.Text, f.lbl_施術別.Text})
                ' The maximum of 4 counts all four patients, including 0004, which is not in the
                ' batch; the batch flag limits only the counts.
                Assert.Equal(4, f.HScrollBar.Maximum)
                ' The per-patient buttons follow the patient on screen: 0001 has the report flag,
                ' but no 状態記入書, which is enabled only when the bar reaches 0003.
                Assert.Equal({True, False, False}, {f.Btn_施術報告書.Enabled, f.Btn_往療内訳表.Enabled, f.Btn_状態記入書.Enabled})
            Finally
                ' Closing in Finally shuts the form even when an assertion fails, before Using
                ' disposes the install under it.
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Move_ScrollBar_IdAndEnter_Search()
        Using install = MakeInstall()
            Dim f = Start()
            Try
                ' The scroll value is the position in フリガナ order counted from 1, so 2 lands on
                ' ｲﾄｳ, the second patient.
                f.HScrollBar.Value = 2
                Assert.Equal({"0002", "伊藤花子", "鍼", "False"}, {f.txt_患者ID.Text, f.lbl_患者名.Text, f.lbl_施術別.Text, f.Btn_施術報告書.Enabled.ToString})

                ' Typing alone clears the name label; the lookup only happens on Return, which
                ' then shows the padded ID 0003 and moves the bar to position 3.
                f.txt_患者ID.Text = "3"
                Assert.Equal("", f.lbl_患者名.Text)
                KeyDown(f.txt_患者ID, Keys.Return)
                Assert.Equal({"0003", "上田次郎", "3", "True"}, {f.txt_患者ID.Text, f.lbl_患者名.Text, f.HScrollBar.Value.ToString, f.Btn_状態記入書.Enabled.ToString})

                ' The queued pick answers the search dialog with 0004, and the assertions check
                ' that the bar follows to position 4 and that the form is enabled again
                ' afterwards.
                Using answers As New Answerer()
                    answers.Picks.Enqueue("0004")
                    f.Btn_検索.PerformClick()
                End Using
                Assert.Equal({"0004", "江本三郎", "4"}, {f.txt_患者ID.Text, f.lbl_患者名.Text, f.HScrollBar.Value.ToString})
                Assert.True(f.Enabled)
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub EachButton_PreviewsThatPatient()
        Using install = MakeInstall()
            Dim f = Start()
            Try
                Using c As New Answerer()
                    ' All seven buttons act on patient 0001. Btn_データ入力 yields two reports, the
                    ' sheet and its back, so these clicks produce eight of the nine reports listed
                    ' below.
                    For Each b In {f.Btn_施術録表面, f.Btn_施術録裏面, f.Btn_レセプト, f.Btn_施術報告書, f.Btn_領収書施術, f.Btn_データ入力, f.Btn_様式用紙}
                        b.PerformClick()
                    Next
                    f.HScrollBar.Value = 3
                    f.Btn_状態記入書.PerformClick()
                    ' An empty ID makes 施術録表面 show only the input-error message and produce no
                    ' report, which is why nine reports are expected and not ten.
                    f.txt_患者ID.Text = ""
                    f.Btn_施術録表面.PerformClick()

                    Assert.Equal({"R施術録表面.rpt", "R施術録裏面.rpt", "Rレセプト.rpt", "R施術報告書.rpt", "R領収書.rpt", "Rデータ入力用シート.rpt",
                                  "Rデータ入力用シート裏面.rpt", "Rレセプト.rpt", "R状態記入書.rpt"}, c.Reports.Select(Function(r) r.FileName))
                    ' Index 3, the 施術報告書, is left out because its data sits in tbl施術報告書 and not in
                    ' tblレセプト患者.
                    Assert.True({0, 1, 2, 4, 5, 6, 7}.All(Function(i) Ids(c.Reports(i), "tblレセプト患者") = "0001"))
                    ' 3: 訪問1 450 + 2300; 10: 通所 450 + 往療 2300; 17: 450; 施術報告書交付料 480
                    Assert.Equal(6430D, CDec(c.Reports(0).Tables("tblレセプト施術").Rows(0)("施術合計額")))
                    ' The claim button and the blank-form button both open Rレセプト.rpt; the two are
                    ' told apart only by this parameter, 0 for the claim and 1 for the blank form.
                    Assert.Equal({0, 1}, {c.Reports(2), c.Reports(7)}.Select(Function(r) CInt(r.Params("施術印字FLG/施術日"))))
                    Assert.Equal("0001", Ids(c.Reports(3), "tbl施術報告書"))
                    Assert.Equal(1, c.Reports(4).Tables("tbl領収書").Rows.Count)
                    Assert.Equal("0003", Ids(c.Reports(8), "tbl状態記入書"))
                    Assert.Equal({"入力エラー|個別印刷する患者を選択して下さい"}, c.Messages)
                End Using
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Others_IssueList_DataSheets_BlankForms_OrNoData()
        Using install = MakeInstall()
            Dim f = Start()
            Try
                Using c As New Answerer()
                    ' The issue list, the data sheets and the blank forms all cover the batch
                    ' patients, so the out-of-batch patient is absent from each of them.
                    f.Btn_発行一覧表.PerformClick()
                    f.Btn_他データ入力用シート.PerformClick()
                    f.Btn_様式用紙連続.PerformClick()

                    ' by insurance type: 後期, 国保, 協会, with their treatment days
                    Assert.Equal({"0002 後期高齢者 21 2", "0001 国民健保 21 3", "0003 健康保険（協） 21 16"},
                                 c.Reports(0).Tables("tbl発行一覧表").Rows.Cast(Of DataRow).Select(Function(r) r("患者ID") & " " & r("保険種別名") & " " & r("都道府県番号") & " " & r("施術日数")))
                    Assert.Equal({"鈴木一郎", "10"}, {c.Reports(0).Params("施術者名").ToString, c.Reports(0).Params("月度（月）").ToString})
                    ' November's sheet for each batch patient (2024/11/01 is a Friday: column 6)
                    Assert.Equal({"Rデータ入力用シート.rpt", "Rデータ入力用シート裏面.rpt", "Rレセプト.rpt"}, c.Reports.Skip(1).Select(Function(r) r.FileName))
                    Assert.Equal("0001 0002 0003", Ids(c.Reports(1), "tblデータ入力用シート", "[6]=1"))
                    Assert.Equal("11", c.Reports(2).Params("月度（月）").ToString)
                    ' The blank forms carry all three batch patients in one report, with 施術印字FLG
                    ' set to 1 as on the single blank-form button.
                    Assert.Equal({"0001 0002 0003", "1"}, {Ids(c.Reports(3), "tblレセプト患者"), c.Reports(3).Params("施術印字FLG").ToString})

                    ' Clearing the flag for everyone leaves the three batch buttons with no data,
                    ' so each shows its own message and adds no report, keeping the count at the 4
                    ' from the first round.
                    install.Sql("UPDATE [E_患者シート] SET 連続発行FLG=0")
                    f.Btn_発行一覧表.PerformClick()
                    f.Btn_他データ入力用シート.PerformClick()
                    f.Btn_様式用紙連続.PerformClick()
                    Assert.Equal({"発行一覧表|該当するデータはありません", "データ入力用シート|該当するデータはありません", "様式用紙（施術なし）|該当するデータはありません"}, c.Messages)
                    Assert.Equal(4, c.Reports.Count)
                End Using
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub CheckOnOff_EnabledItemsOnly_SheetsNeeded()
        Using install = MakeInstall()
            Dim f = Start()
            Try
                ' Only enabled boxes are ticked, so the four empty or struck-out items stay off.
                f.Btn_チェックON.PerformClick()
                Assert.Equal({"Chk_施術録表", "Chk_施術録裏", "Chk_施術報告書", "Chk_状態記入書", "Chk_国保", "Chk_後高", "Chk_協会"},
                             f.Controls.OfType(Of CheckBox).Where(Function(x) x.Checked).Select(Function(x) x.Name).OrderBy(Function(n) f.Controls(n).TabIndex))
                ' The total sums the ticked items' counts: 3 + 3 + 1 + 1 + 1 + 1 + 1 = 11; ticked
                ' boxes turn MediumBlue.
                Assert.Equal({"11枚", "MediumBlue"}, {f.lbl_必要枚数.Text, f.Chk_国保.ForeColor.Name})
                f.Chk_施術録裏.Checked = False
                ' Unticking the back side removes its 3 sheets: 11 - 3 = 8.
                Assert.Equal("8枚", f.lbl_必要枚数.Text)
                f.Btn_チェックOFF.PerformClick()
                Assert.Empty(f.Controls.OfType(Of CheckBox).Where(Function(x) x.Checked))
                ' Unticking everything brings the total back to 0 and the boxes back to the system
                ' text colour.
                Assert.Equal({"0枚", SystemColors.ControlText.Name}, {f.lbl_必要枚数.Text, f.Chk_国保.ForeColor.Name})
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub BatchPreview_EachTickedItemInOrder_ClaimsFlaggedPerGroup()
        Using install = MakeInstall()
            Dim f = Start()
            Try
                Using c As New Answerer()
                    ' With nothing ticked the preview stops at the input-error message and
                    ' produces no report.
                    f.Btn_プレビュー.PerformClick()
                    Assert.Equal({"入力エラー|[印刷物]を確認してください。"}, c.Messages)

                    f.Btn_チェックON.PerformClick()
                    ' The preview runs the ticked items in tab order, with one claims report per
                    ' ticked insurance group (国保, 後高, 協会) after the four sheet items.
                    f.Btn_プレビュー.PerformClick()

                    Assert.Equal({"R施術録表面.rpt", "R施術録裏面.rpt", "R施術報告書.rpt", "R状態記入書.rpt", "Rレセプト.rpt", "Rレセプト.rpt", "Rレセプト.rpt"},
                                 c.Reports.Select(Function(r) r.FileName))
                    Assert.Equal("0001 0002 0003", Ids(c.Reports(0), "tblレセプト患者"))
                    Assert.True(c.Reports(0).Params.ContainsKey("会社名"))
                    Assert.Equal({"0001", "0003"}, {Ids(c.Reports(2), "tbl施術報告書"), Ids(c.Reports(3), "tbl状態記入書")})
                    ' 国保, 後期, 協会: only that group's claims marked for printing
                    Assert.Equal({"0001", "0002", "0003"}, c.Reports.Skip(4).Select(Function(r) Ids(r, "tblレセプト患者", "印刷FLG=1")))
                    ' The second preview succeeds and adds no message, so the only one is still
                    ' the error from the first click.
                    Assert.Equal(1, c.Messages.Count)
                End Using
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub BatchPrint_YesPrints_CancelStopsTheRun_NextRunStartsAgain()
        Using install = MakeInstall()
            Dim f = Start()
            Try
                f.Chk_施術録表.Checked = True
                f.Chk_国保.Checked = True
                f.Chk_協会.Checked = True
                ' The answers are taken in order: Yes prints 施術録(表面), Cancel on the 国保 claims ends
                ' the run, so 協会 is never asked and only two questions are recorded.
                Using c As New Answerer(DialogResult.Yes, DialogResult.Cancel)
                    f.Btn_印刷.PerformClick()
                    ' Substring(5, ...) skips the five characters "連続印刷|" and keeps the text up to
                    ' "の印刷", which is the item's name.
                    Assert.Equal({"施術録(表面)", "療養費支給申請書（国民健保）"}, c.Messages.Select(Function(m) m.Substring(5, m.IndexOf("の印刷") - 5)))
                    Assert.StartsWith("連続印刷|施術録(表面)の印刷を開始します。" & vbCrLf & "用紙を [", c.Messages(0))
                End Using
                ' The new run starts again from the first ticked item, so all three are asked: No
                ' skips 施術録(表面), and both claims print.
                Using c As New Answerer(DialogResult.No, DialogResult.Yes, DialogResult.Yes)
                    f.Btn_印刷.PerformClick()
                    Assert.Equal(3, c.Messages.Count)
                End Using
                ' One print from the first run plus two from the second gives the three printed
                ' entries.
                Dim printed = install.Printed()
                Assert.Equal({"R施術録表面", "Rレセプト", "Rレセプト"}, printed.Select(Function(x) x.Attribute("Name").Value))
                ' [施術録(表面)] 1.00 cm, [レセプト] 0.75 cm in twips
                Assert.Equal({"567,567,567,567", "425,425,425,425"}, printed.Take(2).Select(Function(x) x.Element("PrintOptions").Attribute("Margins").Value))
                ' Finds the tblレセプト患者 table in a printed entry, keeps the rows whose 印刷FLG field
                ' is "1", and joins the value of each row's first field.
                Dim flagged = Function(x As XElement) String.Join(" ", x.Elements("Table").Single(Function(t) t.Attribute("Name").Value = "tblレセプト患者").Elements("Row").
                    Where(Function(r) r.Elements("Field").Single(Function(d) d.Attribute("Name").Value = "印刷FLG").Value = "1").
                    Select(Function(r) r.Elements("Field").First().Value))
                ' Skip(1) drops the 施術録, leaving the 国保 claims flagged for 0001 and the 協会 claims
                ' flagged for 0003.
                Assert.Equal({"0001", "0003"}, printed.Skip(1).Select(flagged))
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SerialSetting_PatientPutInOrTakenOut_CountsAgain()
        Using install = MakeInstall()
            Dim f = Start()
            Try
                ' The 後高 tick is set before the patients change, so the last step can show it
                ' being dropped.
                f.Chk_後高.Checked = True
                ' Yes on the question for 0004, which is out of the batch, puts it in.
                Using c As New Answerer(DialogResult.Yes)
                    c.Picks.Enqueue("0004")
                    f.Btn_連続発行FLG.PerformClick()
                    Assert.Equal({"連続印刷 設定|江本三郎 様を連続印刷しますか？（現在 連続印刷 OFF）" & vbCrLf & vbCrLf & "※いいえを選択すると、連続印刷から外します。"}, c.Messages)
                End Using
                ' With 0004 in: 4 and 4 for the 施術録 sides, 2 reports (0001 and 0004), and 国保 goes
                ' from 1 to 2.
                Assert.Equal("4 4 2 1- 1 2 0- 1 1 0- 0-", Counts(f))
                Assert.True(f.Enabled)
                ' No takes 0002 out, the only 後期 patient.
                Using c As New Answerer(DialogResult.No)
                    c.Picks.Enqueue("0002")
                    f.Btn_連続発行FLG.PerformClick()
                End Using
                ' 後期 has none left: unticked
                Assert.Equal({"3 3 2 1- 1 2 0- 0- 1 0- 0-", "False", "0枚"}, {Counts(f), f.Chk_後高.Checked.ToString, f.lbl_必要枚数.Text})
                ' Cancel leaves 0001's flag as it was, so the table ends with 0001, 0003 and the
                ' newly added 0004.
                Using c As New Answerer(DialogResult.Cancel)
                    c.Picks.Enqueue("0001")
                    f.Btn_連続発行FLG.PerformClick()
                End Using
                Assert.Equal("0001 0003 0004", String.Join(" ", install.Query("SELECT 患者ID FROM [E_患者シート] WHERE 連続発行FLG=1 ORDER BY 患者ID").Rows.Cast(Of DataRow).Select(Function(r) r(0))))
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Month202409_OldForms_VisitBreakdownInTheBatchAndForThePatient()
        ' The month before the default one, where the old forms apply and the 往療内訳表 is still
        ' issued.
        Using install = MakeInstall("202409")
            Dim f = Start()
            Try
                Assert.Equal({"連続印刷 【旧様式】", "レセプト【旧様式】", "False"}, {f.lbl_連続印刷見出.Text, f.Btn_レセプト.Text, f.Btn_様式用紙連続.Enabled.ToString})
                ' Here 往療内訳表 counts 1 and its box is enabled, unlike the default month.
                Assert.Equal("3 3 1 1 1 1 0- 1 1 0- 0-", Counts(f))
                Using c As New Answerer()
                    f.Chk_往療内訳表.Checked = True
                    f.Btn_プレビュー.PerformClick()
                    f.Btn_往療内訳表.PerformClick()
                    f.Btn_レセプト.PerformClick()

                    ' The batch preview and the patient button both give the 往療内訳表, while the
                    ' claim button switches to the old-form report in this month.
                    Assert.Equal({"R往療内訳表.rpt", "R往療内訳表.rpt", "Rレセプト旧様式.rpt"}, c.Reports.Select(Function(r) r.FileName))
                    ' the 3rd and the 10th: before 2024/10 every day from the clinic is a 往療
                    Assert.Equal({"0001:3 0001:10", "0001:3 0001:10"}, c.Reports.Take(2).Select(Function(r) String.Join(" ", r.Tables("tbl往療内訳表").Rows.Cast(Of DataRow).Select(Function(x) x("患者ID") & ":" & x("往療日")))))
                    ' The month parameter carries this install's month number.
                    Assert.Equal("9", c.Reports(0).Params("月度（月）").ToString)
                End Using
            Finally
                f.Close()
            End Try
        End Using
    End Sub
End Class
