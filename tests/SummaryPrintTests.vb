Imports Xunit
Imports E_集計印刷

''' <summary>
''' 006_E E_集計印刷: the month's summaries for the insurers, from the start, on six patients of
''' October 2024 (fees of the schema; [保険請求端数処理] MONTH=1, 切上):
''' 0001 国保 212019 3部位 ×4 days 通所 = 5400, 3割 1620; 0002 後期 39212345 鍼 ×3 = 4830, 1割 483 → 490;
''' 0003 協会 (法定 9) family, まる福 by amount 300: 1部位 ×5 = 2250, 2割 450 → 300 + まる福 150;
''' 0004 国保 212019 returned claim of September, 2部位 ×2 = 1800, 540; 0005 国保 212027, an insurer
''' set not to be totalled (M_印刷設定.総括票=1), 450, 140; 0006 国保 232017 (Aichi) 1部位 ×2 = 900, 270.
''' </summary>
Public Class SummaryPrintTests

    ''' <summary>
    ''' Builds the six-patient install: institution details, a print-setting row that keeps insurer
    ''' 212027 out of the totals, then the patients, with the まる福 update placed after 0003 is
    ''' inserted.
    ''' </summary>
    Private Shared Function MakeInstall() As TestInstall
        Dim install As New TestInstall()
        install.Sql("UPDATE [M_機関] SET 機関ｺｰﾄﾞ=?, 施術所名=?, 施術者名=?, 所在地=?, 施術者登録番号=? WHERE 機関ID=1",
                    "2112345", "テスト治療院", "山田一郎", "岐阜県岐阜市本町1-1", "A-123")
        install.Sql("INSERT INTO [M_印刷設定] (保険者番号, 委任代理人, 総括票) VALUES (?,?,?)", "212027", 0, 1)
        ' Most patients share this month as 集計月度; 0004 gets the month before and the returned
        ' flag, making it September's returned claim.
        Dim month = install.Month.ToString("yyyy-MM-dd HH:mm:ss")
        Patient(install, "0001", "岐阜　一郎", "本人", 2, 1, 3, 0, month, 0, "212019", {1, 2, 3, 4})
        Patient(install, "0002", "後期　二郎", "本人", 1, 0, 0, 1, month, 0, "39212345", {5, 6, 7})
        Patient(install, "0003", "鈴木　花子", "家族", 4, 3, 1, 0, month, 0, "01210017", {1, 2, 3, 4, 5})
        ' Sets 0003's まる福 type and a fixed own share of 300, which caps its 450 co-payment and
        ' leaves 150 as the まる福 part.
        install.Sql("UPDATE [E_患者シート] SET まる福種別=2, （まる福）自己負担=2, （まる福）自己負担額=300 WHERE 患者ID='0003'")
        Patient(install, "0004", "返戻　四郎", "本人", 2, 1, 2, 0, install.Month.AddMonths(-1).ToString("yyyy-MM-dd HH:mm:ss"), 1, "212019", {8, 9})
        Patient(install, "0005", "除外　五郎", "本人", 2, 1, 1, 0, month, 0, "212027", {10})
        Patient(install, "0006", "愛知　六郎", "本人", 2, 1, 1, 0, month, 0, "232017", {11, 12})
        Return install
    End Function

    ''' <summary>
    ''' 施術種別 is 1 whenever a needle code is given; parts and needle code are stored separately,
    ''' every patient gets the same first-visit date, and the insured name equals the patient name.
    ''' </summary>
    Private Shared Sub Patient(install As TestInstall, id As String, name As String, relation As String, insurance As Integer, share As Integer,
                               parts As Integer, needle As Integer, month As String, returned As Integer, insurer As String, days As Integer())
        install.Sql("INSERT INTO [E_患者シート] (患者ID, 患者名, 施術種別, 続柄, 保険種別ｺｰﾄﾞ, 負担割合, ﾏｯｻｰｼﾞ部位数, 鍼灸施術内容ｺｰﾄﾞ, 集計月度, 返戻FLG, 機関ID) VALUES (?,?,?,?,?,?,?,?,?,?,1)",
                    id, name, If(needle > 0, 1, 0), relation, insurance, share, parts, needle, month, returned)
        install.Sql("INSERT INTO [E_患者シート（傷病）] (患者ID, 初療年月日) VALUES (?, '2024-08-05 00:00:00')", id)
        install.Sql("INSERT INTO [E_患者シート（保険証）] (患者ID, 保険者番号, 保険者名, 被保険者名) VALUES (?,?,?,?)", id, insurer, "保険者" & insurer, name)
        TestInstall.Treat(install.DataFile, id, days)
    End Sub

    Private Shared Function Start() As 集計表
        ' Uses the My.Forms default instance; closing a shown form disposes it, so the next Start
        ' gets a new one.
        Dim f As 集計表 = E_集計印刷.My.MyProject.Forms.集計表
        f.Show()
        Pump()
        Return f
    End Function

    ''' <summary>The 支給申請書 rows as "保険者番号 件数 施術金額 請求金額 区分".</summary>
    Private Shared Function Claims(shot As ReportShot) As String()
        ' One string per row of the claims table, in the table's row order, so whole reports can
        ' be compared as arrays.
        Return shot.Tables("tbl集計表_支給申請書").Rows.Cast(Of DataRow).Select(
            Function(r) String.Join(" ", r("保険者番号"), r("件数"), r("施術金額"), r("請求金額"), r("区分"))).ToArray()
    End Function

    ''' <summary>
    ''' The Answerer is created before the click so it catches every report and message, and is
    ''' disposed right after; its recorded Reports and Messages are still read by the caller.
    ''' </summary>
    Private Shared Function Run(button As Button, Optional print As Boolean = False) As Answerer
        Dim catcher As New Answerer() With {.PrintFromPreview = print}
        button.PerformClick()
        catcher.Dispose()
        Return catcher
    End Function

    <Fact>
    Public Sub Start_ThenTheSummarySheet_PerPatient_WithTheFee_PrintedFromThePreview()
        Using install = MakeInstall()
            install.Sql("UPDATE [E_患者シート（傷病）] SET 初療年月日=NULL WHERE 患者ID='0006'")     ' no first-visit date
            Dim f = Start()
            Try
                Assert.Equal({" [ 令和6年10月分 ]", "山田一郎", "（全て）"}, {f.lbl_当月度.Text, f.lbl_施術者名.Text, f.Cmb_保険種別.Text})
                ' The combo offers eight insurance choices, with （全て） selected at start.
                Assert.Equal(8, f.Cmb_保険種別.Items.Count)
                ' The insurer list holds the one number set in M_印刷設定; the next slot is empty.
                Assert.Equal({"212027", Nothing}, {Module_集計表共有.Kp_保険者番号(0), Module_集計表共有.Kp_保険者番号(1)})

                Dim c = Run(f.Btn_総括表, print:=True)
                Dim shot = c.Reports.Single()
                Assert.Equal("R集計表（総括表）.rpt", shot.FileName)
                Dim rows = shot.Tables("tbl集計表").Rows.Cast(Of DataRow).ToList()
                Assert.Equal(30, rows.Count)                  ' six patients and 24 blank rows
                Dim row = Function(id As String) rows.Single(Function(r) CStr(r("患者ID")) = id)
                ' 0001: 5400 × 30% = 1620, and no まる福 share.
                Assert.Equal({"5400", "1620", "0"}, {row("0001")("施術合計額").ToString, row("0001")("一部負担金").ToString, row("0001")("まる福負担額").ToString})
                ' 0002: 4830 × 10% = 483, rounded up by the 切上 setting to 490, and its insurer
                ' 39212345 is billed as 39210000.
                Assert.Equal({"4830", "490", "39210000"}, {row("0002")("施術合計額").ToString, row("0002")("一部負担金").ToString, row("0002")("請求先番号").ToString})
                ' 0003: 2250 × 20% = 450, of which 300 is own share and 150 まる福, with the family
                ' flag set and the given name kept.
                Assert.Equal({"450", "150", "300", "1", "花子"}, {row("0003")("一部負担金").ToString, row("0003")("まる福負担額").ToString,
                              row("0003")("自己負担額").ToString, row("0003")("本人家族FLG").ToString, row("0003")("家族名").ToString})
                ' the fee: 3.85% of the month's claims less the returned one (13830), to the nearest 10
                Assert.Equal(530, shot.Params("sub手数料額"))
                Assert.Equal({"令和", "06", "10"}, {shot.Params("月度（年号）").ToString, shot.Params("月度（年）").ToString, shot.Params("月度（月）").ToString})

                Dim printed = install.Printed().Single()
                Assert.Equal("R集計表（総括表）", printed.Attribute("Name").Value)
                Assert.Equal("567,425,567,425", printed.Element("PrintOptions").Attribute("Margins").Value)
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub 総括票1国保_PerInsurerOfGifu_EachRunAnew_TheMonthsClaimsOrAll()
        Using install = MakeInstall()
            Dim f = Start()
            Try
                ' 212019 joins 0001 and the returned 0004: 5400 + 1800 = 7200 billed, 7200 - 1620
                ' - 540 = 5040 claimed; 212027 (excluded) and the out-of-prefecture insurer are
                ' absent.
                Dim expected = {"212019 2 7200 5040 0", "39210000 1 4830 4340 0"}
                Assert.Equal(expected, Claims(Run(f.Btn_総括票1国保).Reports.Single()))
                ' A second run gives the same rows, so the figures are not carried over or added
                ' to from the first run.
                Assert.Equal(expected, Claims(Run(f.Btn_総括票1国保).Reports.Single()))
                f.RBtn_返戻.Checked = True                   ' collected this month: not September's returned claim
                ' Without the returned claim, 212019 keeps only 0001: 5400 - 1620 = 3780.
                Assert.Equal({"212019 1 5400 3780 0", "39210000 1 4830 4340 0"}, Claims(Run(f.Btn_総括票1国保).Reports.Single()))
                f.RBtn_全て.Checked = True
                Assert.Equal(expected, Claims(Run(f.Btn_総括票1国保).Reports.Single()))
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub 総括票2国保_ByInsuranceTypeAndInsurer_NothingFoundSaysSo()
        Using install = MakeInstall()
            Dim f = Start()
            Try
                ' Index 2 is 国民健保, and the row comes back with 区分 2.
                f.Cmb_保険種別.SelectedIndex = 2             ' 国民健保
                Dim shot = Run(f.Btn_総括票2国保).Reports.Single()
                Assert.Equal("R集計表（総括票２国連）.rpt", shot.FileName)
                Assert.Equal({"212019 2 7200 5040 2"}, Claims(shot))
                f.Cmb_保険種別.SelectedIndex = 0
                ' An insurer number alone, with the type back at （全て）, selects the 後期 row, marked
                ' 区分 6.
                f.保険者番号.Text = "39210000"
                Assert.Equal({"39210000 1 4830 4340 6"}, Claims(Run(f.Btn_総括票2国保).Reports.Single()))
                f.保険者番号.Text = "99999999"
                ' An insurer number with no claims yields the no-data message and no report.
                Dim c = Run(f.Btn_総括票2国保)
                Assert.Equal({"データなし|該当するデータはありません。"}, c.Messages)
                Assert.Empty(c.Reports)
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub 総括票2その他_OutOfPrefectureClaims_ByInsuranceType()
        Using install = MakeInstall()
            Dim f = Start()
            Try
                Dim shot = Run(f.Btn_総括票2その他).Reports.Single()
                Assert.Equal("R集計表（総括票２その他）.rpt", shot.FileName)
                ' Only the out-of-prefecture insurer is listed: 900 - 270 = 630, 区分 1.
                Assert.Equal({"232017 1 900 630 1"}, Claims(shot))
                ' Index 4 is 健康保険（協）, whose claims are not on this sheet, so it reports no data.
                f.Cmb_保険種別.SelectedIndex = 4             ' 健康保険（協）: totalled elsewhere
                Assert.Equal({"データなし|該当するデータはありません。"}, Run(f.Btn_総括票2その他).Messages)
            Finally
                f.Close()
            End Try
        End Using
    End Sub
End Class
