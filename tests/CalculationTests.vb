Imports Xunit
Imports E_連続印刷

''' <summary>
''' The fee calculation (Module_Calculate) as 連続印刷 joins it: Module_連続印刷共通.レセプト印刷データ作成
''' reads a patient of the month database into the Z_ values, calls 施術明細集計 and レセプト内訳データ作成,
''' and builds the claim rows from the results. Each expected amount is worked out by hand from the
''' schema's fee rows (2024/10: massage 450 per part, 訪問1 +2300, 訪問2 +1150, 変形徒手 470 a limb,
''' 温罨 180; 鍼灸 1術 1610 / 2術 1770, 初検 1950 / 2230, 電療 100; 往療 2300, 特別地域 250).
''' </summary>
Public Class CalculationTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own install, and the
    ''' constructor opens the database in that install's month folder.
    ''' </summary>
    Private ReadOnly install As New TestInstall()

    Public Sub New()
        ' What 連続印刷's start leaves (連続印刷.Handlers.vb Load): paths, the open month database, Q_施術者's
        ' values, the Japanese calendar, the INI rounding.
        Module_ALL.GetAppPath()
        ' The type is looked up by name in Module_ALL's assembly, so Cnn holds the OleDbConnection
        ' compiled into that assembly rather than one resolved from this test project.
        Module_ALL.Cnn = Activator.CreateInstance(GetType(Module_ALL).Assembly.GetType("System.Data.OleDb.OleDbConnection"),
            "PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & Module_ALL.DATA_Path & install.MonthFolder & "\鍼フォニー.dat;")
        Module_ALL.Cnn.Open()
        Module_ALL.Cmd = Module_ALL.Cnn.CreateCommand
        Module_ALL.CI_jaJP.DateTimeFormat.Calendar = New Globalization.JapaneseCalendar
        Module_ALL.M月度 = "2024/10/01"
        Module_ALL.M機関ID = 1
        Module_ALL.M施術所住所 = "岐阜県岐阜市1-1"
        Module_ALL.M施術者名 = "鈴木"
        Module_ALL.M従事施術者名(0) = "鈴木"
        Module_ALL.M従事施術者名(1) = "佐藤"
        Module_Calculate.Z_往療基準距離 = 16
        Module_Calculate.T_施術報告書交付料 = 480
        ' Module fields outlive each test instance, so the shared data set is emptied here;
        ' otherwise a row left by an earlier test could be the first one 行 finds.
        Module_Calculate.repDataSet.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The connection is closed before the install is disposed, so this test no longer holds
        ' the month file open.
        Module_ALL.Cnn.Close()
        install.Dispose()
    End Sub

    ' A patient with the rows every claim query joins; 追加 sets more E_患者シート columns.
    Private Sub 患者(id As String, 施術種別 As Integer, 負担割合 As Integer, 初療 As String, Optional 追加 As String = "")
        ' The four values bind to the ? marks by position (id, name, 施術種別, 負担割合); 保険種別ｺｰﾄﾞ, 機関ID
        ' and both dates are fixed in the text, and 機関ID 1 matches M機関ID.
        install.Sql("INSERT INTO [E_患者シート] (患者ID, 患者名, 施術種別, 保険種別ｺｰﾄﾞ, 負担割合, 機関ID, 集計月度, ﾃﾞｰﾀ登録日) " &
                    "VALUES (?, ?, ?, 2, ?, 1, '2024-10-01 00:00:00', '2024-10-01 00:00:00')", id, "患者" & id, 施術種別, 負担割合)
        ' 追加 is pasted into the SQL as written, so it must be a valid SET list such as
        ' ﾏｯｻｰｼﾞ部位数=3, 温罨法等=1.
        If 追加 <> "" Then install.Sql("UPDATE [E_患者シート] SET " & 追加 & " WHERE 患者ID=?", id)
        install.Sql("INSERT INTO [E_患者シート（傷病）] (患者ID, 初療年月日) VALUES (?, ?)", id, 初療)
        install.Sql("INSERT INTO [E_患者シート（保険証）] (患者ID, 住所) VALUES (?, '岐阜市5')", id)
        install.Sql("INSERT INTO [E_患者シート（人体図）] (患者ID) VALUES (?)", id)
        install.Sql("INSERT INTO [E_患者シート（施術）] (患者ID) VALUES (?)", id)
    End Sub

    Private Sub 施術日(id As String, 日 As Integer, A As Integer, B As Integer, C As Integer,
                     Optional 前患家名 As String = "", Optional 訪問 As Integer = 0, Optional 施術者 As Integer = 0)
        ' The column names carry the day: for 日 = 10 they are 施術A10, 施術B10, 施術C10, 前患家名10, 訪問施術10
        ' and 往療施術者10; the seven values bind strictly in the order written, with id last for the
        ' WHERE.
        install.Sql("UPDATE [E_患者シート（施術）] SET 施術A" & 日 & "=?, 施術B" & 日 & "=?, 施術C" & 日 & "=?, 前患家名" & 日 &
                    "=?, 訪問施術" & 日 & "=?, 往療施術者" & 日 & "=? WHERE 患者ID=?", A, B, C, 前患家名, 訪問, 施術者, id)
    End Sub

    ' tbl施術明細 of a patient as "日:料金1/料金2/料金3/料金4/往療料金/特別地域料金/合計金額/領収金額".
    Private Shared Function 明細(id As String) As String
        ' Rows are sorted by 日, each amount is cut to an Integer, and the days are joined by
        ' spaces, as in "3:3650/0/0/0/0/0/3650/1100 10:…".
        Return String.Join(" ", Module_Calculate.repDataSet.tbl施術明細.Select("患者ID='" & id & "'", "日").Select(
            Function(r) String.Format("{0}:{1}/{2}/{3}/{4}/{5}/{6}/{7}/{8}", r("日"), CInt(r("料金1")), CInt(r("料金2")),
                CInt(r("料金3")), CInt(r("料金4")), CInt(r("往療料金")), CInt(r("特別地域料金")), CInt(r("合計金額")), CInt(r("領収金額")))))
    End Function

    Private Shared Function 行(t As DataTable, id As String) As DataRow
        ' Takes the patient's first row; when there is none, the index throws and the test fails
        ' at that point.
        Return t.Select("患者ID='" & id & "'")(0)
    End Function

    ' Massage, 3 parts (躰幹・右下肢・左下肢), 変形徒手 2 limbs, 温罨; four visit days and a day at the clinic.
    Private Sub マッサージ患者()
        患者("0001", 0, 2, "2024-04-01 00:00:00", "ﾏｯｻｰｼﾞ部位数=3, 変形徒手肢数=2, 温罨法等=1, 往療種別=1, 施術所距離=2.5")
        ' The trunk and both legs, plus 変形徒手 on both arms, match the counts of 3 parts and 2 limbs
        ' set on E_患者シート.
        install.Sql("UPDATE [E_患者シート（人体図）] SET 前体幹=1, 前右足=1, 前左足=1, [変形徒手（右上肢）]=1, [変形徒手（左上肢）]=1 WHERE 患者ID='0001'")
        ' The one stored origin is flagged as a special area; only day 17 names it, so only that
        ' day gets 特別地域 250.
        install.Sql("INSERT INTO [E_患者シート（往療）] (患者ID, 行, 前患家名, 住所, 距離, 特別地域FLG) VALUES ('0001', 1, '田中', '岐阜市2', 1.2, 1)")
        施術日("0001", 3, 1, 0, 0, "施術所", 1)
        施術日("0001", 10, 1, 1, 1, "施術所", 1, 1)
        施術日("0001", 17, 1, 0, 1, "田中", 2)
        施術日("0001", 24, 1, 0, 0, "施術所", 0)
        施術日("0001", 28, 1, 0, 0, "－")
    End Sub

    <Fact>
    Public Sub Massage_VisitDays_DayRowsTotalsShareAndClaimDetail()
        マッサージ患者()
        Module_Calculate.Z_保険端数処理_月 = 0   ' 切捨
        ' With 3割 and the daily share rounded up to 10 yen: 3650 → 1095 → 1100, 4770 → 1431 →
        ' 1440, 2930 → 879 → 880, 1350 → 405 → 410.
        Module_Calculate.Z_保険端数処理_日 = 1   ' 切上

        ' The 施術金額 13800 is made of the day fees 3650 + 3650 + 2500 + 1350 + 1350 = 12500, plus
        ' 変形徒手 940 and 2 × 180 温罨; adding 往療 2300 and 特別地域 250 gives 16350.
        Module_連続印刷共通.レセプト印刷データ作成("0001")

        ' 3・10: 訪問1 3650 (+変形徒手 940, 温罨 180); 17: 訪問2 2500 + 温罨 + 特別地域; 24: 通所 1350 + 往療
        ' 2300 (訪問なし); 28: 通所. 領収金額 = 合計 × 3割, 10円未満切上.
        Assert.Equal("3:3650/0/0/0/0/0/3650/1100 10:3650/940/180/0/0/0/4770/1440 17:2500/0/180/0/0/250/2930/880 " &
                     "24:1350/0/0/0/2300/0/3650/1100 28:1350/0/0/0/0/0/1350/410", 明細("0001"))
        ' 16350 × 3割 = 4905 → 切捨 4900
        Assert.Equal({5, 1, 3, 28, 13800, 2300, 250, 16350, 4900, 4900, 0},
                     {Module_Calculate.Z_施術日数, Module_Calculate.Z_往療日数, Module_Calculate.Z_施術開始日, Module_Calculate.Z_施術終了日,
                      Module_Calculate.Z_施術金額, Module_Calculate.Z_往療金額, Module_Calculate.Z_特別地域金額, Module_Calculate.Z_施術総金額,
                      Module_Calculate.Z_一部負担金, Module_Calculate.Z_自己負担金, Module_Calculate.Z_まる福負担金}.Select(Function(v) CInt(v)))
        ' Index 1 is the second staff name, M従事施術者名(1), which is set as 往療施術者 only on day 10.
        Assert.Equal("10,", Module_Calculate.Z_従事施術日(1))
        Dim 施術 As DataRow = 行(Module_Calculate.repDataSet.tblレセプト施術, "0001")
        Assert.Equal(16350D, CDec(施術("施術合計額")))
        Assert.Equal(4900D, CDec(施術("一部負担金")))
        Assert.Equal(4900D, CDec(施術("自己負担金")))
        Assert.Equal(0D, CDec(施術("まる福負担金")))

        Dim 内容 As DataRow = 行(Module_Calculate.repDataSet.tblレセプト施術内容, "0001")
        ' The fees are grouped by daily rate: 通所 on days 24 and 28 (2 × 1350), 訪問1 on days 3 and
        ' 10 (2 × 3650), and 訪問2 on day 17 (2500).
        Assert.Equal({2, 2700, 2, 7300, 1, 2500}, {内容("施術料0回数"), 内容("施術料0金額"), 内容("施術料1回数"), 内容("施術料1金額"), 内容("施術料2回数"), 内容("施術料2金額")}.Select(Function(v) CInt(v)))
        ' The trunk and both legs are treated on all five days, so the trunk is 5 × 450 = 2250;
        ' the right arm gets no massage.
        Assert.Equal({5, 2250, 0, 5, 5}, {内容("マ回数躰幹"), 内容("マ金額躰幹"), 内容("マ回数右上肢"), 内容("マ回数右下肢"), 内容("マ回数左下肢")}.Select(Function(v) CInt(v)))
        ' 変形徒手 falls only on day 10, at 2 limbs × 470 = 940, on both arms; 温罨 falls on days 10 and
        ' 17, 2 × 180.
        Assert.Equal({940, 1, 940, 1, 1, 0, 2, 360}, {内容("変形徒手単価"), 内容("変形徒手回数"), 内容("変形徒手金額"), 内容("変形徒手回数右上肢"), 内容("変形徒手回数左上肢"), 内容("変形徒手回数右下肢"), 内容("温罨回数"), 内容("温罨金額")}.Select(Function(v) CInt(v)))
        Dim 往療 As DataRow = 行(Module_Calculate.repDataSet.tblレセプト往療, "0001")
        ' Only day 24 is billed 往療, at the clinic distance of 2.5; the special-area add-on counts
        ' day 17 alone.
        Assert.Equal({2.5, 2300, 1, 2300, 0, 250, 1, 250}, {往療("往療距離"), 往療("往療単価"), 往療("往療回数"), 往療("往療金額"), 往療("往療回数_加算"), 往療("特別地域単価"), 往療("特別地域回数"), 往療("特別地域金額")}.Select(Function(v) CDbl(v)))
        Dim 施術日 As DataRow = 行(Module_Calculate.repDataSet.tblレセプト施術日, "0001")
        ' Day 1 stays blank because no treatment was entered for it.
        Assert.Equal("/①/①/②/往/○", String.Join("/", {"1", "3", "10", "17", "24", "28"}.Select(Function(d) 施術日(d).ToString)))
        ' staff 1 treated on day 10 (委任者受診日 through VBStrings.改行調整)
        Assert.Equal("佐藤：10日" & vbCrLf, 行(Module_Calculate.repDataSet.tblレセプト傷病, "0001")("従事施術者").ToString)
    End Sub

    <Fact>
    Public Sub Massage_Receipt_MonthWithStatementAndOneDay()
        マッサージ患者()
        Module_Calculate.Z_保険端数処理_月 = 2   ' 四捨五入
        Module_Calculate.Z_保険端数処理_日 = 2
        Module_連続印刷共通.レセプト印刷データ作成("0001")
        ' A receipt row with the patient's id is added first; both receipt calls below fill this
        ' same row, tbl領収書(0).
        Module_Calculate.repDataSet.tbl領収書.Rows.Add("0001")

        Module_Calculate.領収書_月間データ作成(1)

        Dim 領収 As DataRow = Module_Calculate.repDataSet.tbl領収書(0)
        Assert.Equal("3-28 5", 領収("施術期間_日自") & "-" & 領収("施術期間_日至") & " " & 領収("施術日数"))
        ' 16350 × 3割 = 4905 → 四捨五入 4910
        Assert.Equal({16350, 4910, 13800, 2300, 250, 0}, {領収("施術合計額"), 領収("一部負担金"), 領収("ﾏｯｻｰｼﾞ金額"), 領収("往療金額"), 領収("特別地域金額"), 領収("鍼灸金額")}.Select(Function(v) CInt(v)))
        Dim 明細書 As DataRow = 行(Module_Calculate.repDataSet.tbl領収書明細書, "0001")
        ' The statement repeats the claim's fee groups, plus the one 往療 day (2300) and the one
        ' 変形徒手 day (940).
        Assert.Equal({2, 2700, 2, 7300, 1, 2500, 1, 2300, 1, 940}, {明細書("施術料0回数"), 明細書("施術料0金額"), 明細書("施術料1回数"), 明細書("施術料1金額"), 明細書("施術料2回数"), 明細書("施術料2金額"), 明細書("往療回数"), 明細書("往療金額"), 明細書("変形徒手回数"), 明細書("変形徒手金額")}.Select(Function(v) CInt(v)))

        ' The same receipt row is rebuilt for day 17 alone, replacing the month figures checked
        ' above.
        Module_Calculate.領収書_１日データ作成(0, 17)

        ' day 17: 2930 × 3割 = 879 → 四捨五入 880
        Assert.Equal("17-17 1 2930 880", 領収("施術期間_日自") & "-" & 領収("施術期間_日至") & " " & 領収("施術日数") & " " & CInt(領収("施術合計額")) & " " & CInt(領収("一部負担金")))
        Dim 施術日 As DataRow = 行(Module_Calculate.repDataSet.tbl領収書施術日, "0001")
        ' After the one-day rebuild only day 17 carries a mark, and day 3 is empty.
        Assert.Equal("/②", 施術日("3").ToString & "/" & 施術日("17").ToString)
    End Sub

    <Fact>
    Public Sub Acupuncture_NeedleMoxaBoth_FirstVisitFeeAndElectro()
        ' 鍼・灸 (code 3) with 電気鍼, 高齢1割, first treatment on the 2nd with 初検料 (「初検料なし」 not ticked).
        患者("0002", 1, 0, "2024-10-02 00:00:00", "鍼灸施術内容ｺｰﾄﾞ=3, 鍼灸電療='100', 初検料FLG=0")
        施術日("0002", 2, 1, 1, 1)
        施術日("0002", 5, 1, 0, 1)
        施術日("0002", 9, 0, 1, 0)
        施術日("0002", 16, 1, 1, 0)
        Module_Calculate.Z_保険端数処理_月 = 2
        Module_Calculate.Z_保険端数処理_日 = 2

        Module_連続印刷共通.レセプト印刷データ作成("0002")

        ' 2: 2術 1770 + 初検 2230 + 電療 100; 5: 鍼 1610 + 電療; 9: 灸 1610; 16: 2術 1770.
        ' 領収金額 1割 四捨五入: 410, 171 → 170, 161 → 160, 177 → 180; month 9190 → 919 → 920.
        Assert.Equal("2:0/0/1770/100/0/0/4100/410 5:1610/0/0/100/0/0/1710/170 9:0/1610/0/0/0/0/1610/160 16:0/0/1770/0/0/0/1770/180", 明細("0002"))
        Dim 施術 As DataRow = 行(Module_Calculate.repDataSet.tblレセプト施術, "0002")
        Assert.Equal({9190, 920}, {Module_Calculate.Z_施術総金額, Module_Calculate.Z_一部負担金}.Select(Function(v) CInt(v)))
        ' 請求区分 1 (first treatment this month)
        Assert.Equal({9190, 920, 1, 1, 1, 2}, {施術("施術合計額"), 施術("一部負担金"), 施術("請求区分"), 施術("鍼FLG"), 施術("灸FLG"), 施術("電療FLG")}.Select(Function(v) CInt(v)))
        Dim 内容 As DataRow = 行(Module_Calculate.repDataSet.tblレセプト施術内容, "0002")
        ' 鍼 alone falls on day 5 and 灸 alone on day 9; both fall on days 2 and 16 (2 × 1770 =
        ' 3540), and 電療 on days 2 and 5 (2 × 100).
        Assert.Equal({1, 2230, 1, 1610, 1, 1610, 2, 3540, 1770, 2, 200, 1}, {内容("初検料FLG"), 内容("初検料"), 内容("鍼回数"), 内容("鍼金額"), 内容("灸回数"), 内容("灸金額"), 内容("鍼灸回数"), 内容("鍼灸金額"), 内容("鍼灸単価"), 内容("電療回数"), 内容("電療金額"), 内容("電気鍼FLG")}.Select(Function(v) CInt(v)))
        ' 施術料0 keeps the single-technique days (2 × 1610 = 3220) apart from the two-technique days
        ' (2 × 1770 = 3540).
        Assert.Equal({2, 3220, 2, 3540}, {内容("施術料0回数"), 内容("施術料0金額"), 内容("施術料0回数2"), 内容("施術料0金額2")}.Select(Function(v) CInt(v)))
    End Sub

    <Fact>
    Public Sub VisitOverBaseDistance_Month202409_ClaimAndVisitBreakdown()
        ' 2024/06-09 fees (016_Install): every 訪問n equals 通所, 往療 2300 up to 4 km and 2550 beyond,
        ' base distance 4.
        install.Sql("UPDATE [M_マッサージ料金] SET 訪問1=通所, 訪問2=通所, 訪問3=通所, 訪問4=通所 WHERE 料金FLG=0")
        install.Sql("UPDATE [M_往療料金] SET 往療料金=2550, 特別地域加算=0 WHERE 料金FLG=0 AND 料金ID=2")
        install.Sql("UPDATE [M_往療料金] SET 特別地域加算=0 WHERE 料金FLG=0 AND 料金ID=1")
        Module_ALL.M月度 = "2024/09/01"
        ' With base distance 4, the 3.0 km clinic trip is paid at 2300 and the 6.5 km trips at
        ' 2550.
        Module_Calculate.Z_往療基準距離 = 4
        Module_Calculate.Z_保険端数処理_月 = 2
        Module_Calculate.Z_保険端数処理_日 = 2
        患者("0003", 0, 2, "2024-04-01 00:00:00", "ﾏｯｻｰｼﾞ部位数=1, 往療種別=1, 施術所距離=3.0")
        install.Sql("UPDATE [E_患者シート（人体図）] SET 前体幹=1 WHERE 患者ID='0003'")
        install.Sql("INSERT INTO [E_患者シート（往療）] (患者ID, 行, 前患家名, 住所, 距離) VALUES ('0003', 1, '山本', '岐阜市3', 6.5)")
        施術日("0003", 4, 1, 0, 0, "施術所")
        施術日("0003", 11, 1, 0, 0, "山本")
        施術日("0003", 18, 1, 0, 0, "山本")
        施術日("0003", 25, 1, 0, 0, "－")

        Module_連続印刷共通.レセプト印刷データ作成("0003")

        ' The daily share at 3割 is rounded half up: 2750 → 825 → 830, 3000 → 900, 450 → 135 → 140;
        ' day 25 ("－") has no 往療.
        Assert.Equal("4:450/0/0/0/2300/0/2750/830 11:450/0/0/0/2550/0/3000/900 18:450/0/0/0/2550/0/3000/900 25:450/0/0/0/0/0/450/140", 明細("0003"))
        ' 往療 is 2300 + 2 × 2550 = 7400; adding four massage days of 450 gives 9200.
        Assert.Equal({7400, 9200}, {Module_Calculate.Z_往療金額, Module_Calculate.Z_施術総金額}.Select(Function(v) CInt(v)))
        Dim 往療 As DataRow = 行(Module_Calculate.repDataSet.tblレセプト往療, "0003")
        Assert.Equal({3, 2300, 1, 2300, 6.5, 2550, 2, 5100}, {往療("往療距離"), 往療("往療単価"), 往療("往療回数"), 往療("往療金額"), 往療("往療距離_加算"), 往療("往療単価_加算"), 往療("往療回数_加算"), 往療("往療金額_加算")}.Select(Function(v) CDbl(v)))
        Dim 旧 As DataRow = 行(Module_Calculate.repDataSet.tblレセプト旧往療, "0003")
        ' The older layout keeps the base-distance trip apart from the farther trips, which list
        ' days 11 and 18; the second add-on band stays empty.
        Assert.Equal("3 1 / 6.5 2 11,18 / 0", 旧("往療距離_基準") & " " & 旧("往療回数_基準") & " / " & 旧("往療距離_加算1") & " " & 旧("往療回数_加算1") & " " & 旧("往療日1") & " / " & 旧("往療回数_加算2"))

        ' Only days with a trip get a row, so day 25 gets none; the clinic origin shows M施術所住所,
        ' and the staff name is M施術者名, because no day names other staff.
        Module_Calculate.往療内訳表データ作成(0)

        Assert.Equal("4 施術所（岐阜市1-1） 鈴木 岐阜市5|11 山本（岐阜市3） 鈴木 岐阜市5|18 山本（岐阜市3） 鈴木 岐阜市5",
                     String.Join("|", Module_Calculate.repDataSet.tbl往療内訳表.Select("", "行").Select(
                        Function(r) r("往療日") & " " & r("往療の起点") & " " & r("施術者名") & " " & r("施術した場所"))))
    End Sub

    <Fact>
    Public Sub Welfare_OwnShareByAmountAndByTenth()
        ' 2 parts at the clinic on three days (900 each), 3割, まる福 with a monthly own share of 500.
        患者("0004", 0, 2, "2024-04-01 00:00:00", "ﾏｯｻｰｼﾞ部位数=2, まる福種別=1, [（まる福）自己負担]=2, [（まる福）自己負担額]=500")
        install.Sql("UPDATE [E_患者シート（人体図）] SET 前体幹=1, 前右足=1 WHERE 患者ID='0004'")
        施術日("0004", 1, 1, 0, 0)
        施術日("0004", 8, 1, 0, 0)
        施術日("0004", 15, 1, 0, 0)
        Module_Calculate.Z_保険端数処理_月 = 2
        Module_Calculate.Z_保険端数処理_日 = 2

        Module_連続印刷共通.レセプト印刷データ作成("0004")

        ' 2700 × 3割 = 810: the patient pays 500, まる福 310; by day 270 each, the 500 used up in day order.
        Dim 施術 As DataRow = 行(Module_Calculate.repDataSet.tblレセプト施術, "0004")
        ' 2700 × 3割 = 810; the patient's fixed 500 is taken first, and まる福 pays 810 − 500 = 310.
        Assert.Equal({2700, 810, 310, 500}, {施術("施術合計額"), 施術("一部負担金"), 施術("まる福負担金"), 施術("自己負担金")}.Select(Function(v) CInt(v)))
        ' Each day's share is 270: day 1 is all the patient's, day 8 uses the remaining 230 so まる福
        ' pays 40, and day 15 is all まる福.
        Assert.Equal({0, 40, 270}, Module_Calculate.repDataSet.tbl施術明細.Select("患者ID='0004'", "日").Select(Function(r) CInt(r("まる福負担額"))))

        ' 自己負担 1割: the patient pays 2700 × 1割 = 270, まる福 540; by day 90 each.
        install.Sql("UPDATE [E_患者シート] SET [（まる福）自己負担]=1 WHERE 患者ID='0004'")
        ' The data set is cleared before the second run, so 行 and the day rows below see only the
        ' new results.
        Module_Calculate.repDataSet.Clear()
        Module_連続印刷共通.レセプト印刷データ作成("0004")

        Assert.Equal({810, 540, 270}, {Module_Calculate.Z_一部負担金, Module_Calculate.Z_まる福負担金, Module_Calculate.Z_自己負担金}.Select(Function(v) CInt(v)))
        ' Each day's 900 × 3割 = 270 splits into 90 for the patient and 180 for まる福.
        Assert.Equal({180, 180, 180}, Module_Calculate.repDataSet.tbl施術明細.Select("患者ID='0004'", "日").Select(Function(r) CInt(r("まる福負担額"))))
    End Sub

    <Fact>
    Public Sub StatusSheet_FrequentMonthsFromEachMonthDatabase()
        ' 山田花子 (昭和20/3/5), first treated 2023/05: 16 days in 2024/10 and 2024/08, 10 in 2024/09.
        Dim 追加 As String = "患者名='山田花子', [生年月日（年号）]=3, [生年月日（年）]=20, [生年月日（月）]=3, [生年月日（日）]=5"
        ' The earlier months are separate database files made by the install; the status sheet
        ' must find the patient in them as well as in the open month.
        For Each m In {"202408", "202409"}
            Dim file As String = install.AddMonth(m)
            TestInstall.Execute(file, "INSERT INTO [E_患者シート] (患者ID, 患者名, 機関ID, 集計月度, ﾃﾞｰﾀ登録日, [生年月日（年号）], [生年月日（年）], [生年月日（月）], [生年月日（日）]) " &
                                "VALUES ('0009', '山田花子', 1, '2024-08-01 00:00:00', '2024-08-01 00:00:00', 3, 20, 3, 5)")
            ' The patient is treated on days 1–16 in 2024/08 and days 1–10 in 2024/09.
            TestInstall.Treat(file, "0009", Enumerable.Range(1, If(m = "202408", 16, 10)))
        Next
        患者("0005", 0, 2, "2023-05-10 00:00:00", 追加)
        ' The day of first treatment is stored in its own column, apart from 初療年月日.
        install.Sql("UPDATE [E_患者シート（傷病）] SET [初療年月日（日）]=10 WHERE 患者ID='0005'")
        For d As Integer = 1 To 16
            施術日("0005", d, 1, 0, 0)
        Next

        Module_連続印刷共通.状態記入書データ作成("0005")

        Dim 状態 As DataRow = 行(Module_Calculate.repDataSet.tbl状態記入書, "0005")
        ' Only the two 16-day months fill slots, in date order; the 10-day month does not, so the
        ' third slot stays empty.
        Assert.Equal("令和6年8月 令和6年10月 年月", String.Join(" ", {1, 2, 3}.Select(Function(n) 状態("頻回年号" & n) & 状態("頻回年" & n) & "年" & 状態("頻回月" & n) & "月")))
    End Sub
End Class
