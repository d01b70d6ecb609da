Imports Xunit
Imports E_患者シート

''' <summary>
''' The fee calculation (Module_Calculate, as built into 患者シート). Each test sets the patient's values
''' and days the way 連続印刷's レセプト印刷データ作成 reads them from the month database (005_E
''' Module_______.vb:23-269), then calls 施術明細集計 and レセプト内訳データ作成 as it does. The expected
''' amounts are worked out by hand from the schema's fee rows (2024/10: massage 450 a part, 訪問1 +2300,
''' 訪問2 +1150, 変形徒手 470 a limb, 温罨 180; 鍼灸 1術 1610 / 2術 1770, 初検 1950 / 2230, 電療 100;
''' 往療 2300, 特別地域 250).
''' </summary>
Public Class CalculationTests
    Implements IDisposable

    Private ReadOnly install As New TestInstall()

    Public Sub New()
        ' What the programs' start leaves: paths, the open month database, the Japanese calendar,
        ' Q_施術者's values (clinic address, base distance, report fee).
        Module_ALL.GetAppPath()
        Module_ALL.Cnn = Activator.CreateInstance(GetType(Module_ALL).Assembly.GetType("System.Data.OleDb.OleDbConnection"),
            "PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & Module_ALL.DATA_Path & install.MonthFolder & "\鍼フォニー.dat;")
        Module_ALL.Cnn.Open()
        Module_ALL.Cmd = Module_ALL.Cnn.CreateCommand
        Module_ALL.CI_jaJP.DateTimeFormat.Calendar = New Globalization.JapaneseCalendar
        Module_ALL.M月度 = "2024/10/01"
        Module_ALL.M機関ID = 1
        Module_ALL.M施術者名 = "鈴木"
        Module_Calculate.Z_往療基準距離 = 16
        Module_Calculate.Z_保険端数処理_月 = 2
        Module_Calculate.Z_保険端数処理_日 = 2
        Module_Calculate.repDataSet.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Module_ALL.Cnn.Close()
        install.Dispose()
    End Sub

    ' The patient values as 005_E resets and sets them: kind, tenths, first day, the clinic as visit
    ' slot 0 (its address after "県"), no days yet.
    Private Sub 患者(施術別 As Integer, 負担割合 As Integer, Optional 往療 As Integer = 0, Optional 施術所距離 As Double = 0)
        Module_Calculate.F_温罨法FLG = 0
        Module_Calculate.F_電気鍼FLG = 0
        Module_Calculate.F_往療FLG = 往療
        Module_Calculate.Z_料金FLG = 0
        Module_Calculate.Z_施術別 = 施術別
        Module_Calculate.Z_負担割合 = 負担割合
        Module_Calculate.Z_まる福種別 = 0
        Module_Calculate.Z_初療日 = 0
        Module_Calculate.Z_初検料FLG = 0
        Module_Calculate.Z_部位数 = 0
        Module_Calculate.Z_部位数2 = 0
        Module_Calculate.Z_肢数 = 0
        Module_Calculate.Z_施術報告書交付料 = 0
        Array.Clear(Module_Calculate.Z_往療明細, 0, Module_Calculate.Z_往療明細.Length)
        Array.Clear(Module_Calculate.Z_施術明細, 0, Module_Calculate.Z_施術明細.Length)
        Module_Calculate.Z_往療明細(0).前患家名 = "施術所"
        Module_Calculate.Z_往療明細(0).住所 = "岐阜市1-1"
        Module_Calculate.Z_往療明細(0).距離 = 施術所距離
    End Sub

    Private Sub 往療先(n As Integer, 名 As String, 住所 As String, 距離 As Double, Optional 特別地域 As Integer = 0)
        Module_Calculate.Z_往療明細(n).前患家名 = 名
        Module_Calculate.Z_往療明細(n).住所 = 住所
        Module_Calculate.Z_往療明細(n).距離 = 距離
        Module_Calculate.Z_往療明細(n).特別地域 = 特別地域
    End Sub

    ' A day as 005_E reads it from E_患者シート（施術）: the place ("－" = none) looked up in Z_往療明細.
    Private Sub 施術日(日 As Integer, A As Integer, B As Integer, C As Integer,
                     Optional 前患家名 As String = "－", Optional 訪問 As Integer = 0, Optional 施術者 As Integer = 0)
        With Module_Calculate.Z_施術明細(日 - 1)
            .日 = 日
            .施術A = A
            .施術B = B
            .施術C = C
            .施術者番号 = 施術者
            If 前患家名 <> "－" Then
                .前患家名 = 前患家名
                .訪問FLG = 訪問
                Dim p = Module_Calculate.Z_往療明細.First(Function(x) x.前患家名 = 前患家名)
                .往療距離 = p.距離
                .往療住所 = p.住所
                .特別地域 = p.特別地域
            End If
        End With
    End Sub

    Private Shared Sub 計算(id As String)
        Module_Calculate.施術明細集計(id, Module_ALL.M月度)
        Module_Calculate.レセプト内訳データ作成(id)
    End Sub

    ' tbl施術明細 as "日:料金1/料金2/料金3/料金4/往療料金/特別地域料金/合計金額/領収金額".
    Private Shared Function 明細(id As String) As String
        Return String.Join(" ", Module_Calculate.repDataSet.tbl施術明細.Select("患者ID='" & id & "'", "日").Select(
            Function(r) String.Format("{0}:{1}/{2}/{3}/{4}/{5}/{6}/{7}/{8}", r("日"), CInt(r("料金1")), CInt(r("料金2")),
                CInt(r("料金3")), CInt(r("料金4")), CInt(r("往療料金")), CInt(r("特別地域料金")), CInt(r("合計金額")), CInt(r("領収金額")))))
    End Function

    Private Shared Function 値(t As DataTable, id As String, ParamArray 列() As String) As IEnumerable(Of Double)
        Dim r As DataRow = t.Select("患者ID='" & id & "'")(0)
        Return 列.Select(Function(c) CDbl(r(c))).ToArray()
    End Function

    ' Massage, 3 parts (躰幹・右下肢・左下肢), 変形徒手 2 limbs, 温罨, 3割; four visit days and one at the clinic.
    Private Sub マッサージ患者()
        患者(0, 3, 往療:=1, 施術所距離:=2.5)
        Module_Calculate.Z_部位数 = 3
        Module_Calculate.Z_マ躰幹 = 1
        Module_Calculate.Z_マ右下肢 = 1
        Module_Calculate.Z_マ左下肢 = 1
        Module_Calculate.Z_肢数 = 2
        Module_Calculate.Z_変右上肢 = 1
        Module_Calculate.Z_変左上肢 = 1
        Module_Calculate.F_温罨法FLG = 1
        往療先(1, "田中", "岐阜市2", 1.2, 特別地域:=1)
        施術日(3, 1, 0, 0, "施術所", 1)
        施術日(10, 1, 1, 1, "施術所", 1, 施術者:=1)
        施術日(17, 1, 0, 1, "田中", 2)
        施術日(24, 1, 0, 0, "施術所", 0)
        施術日(28, 1, 0, 0)
    End Sub

    <Fact>
    Public Sub Massage_VisitDays_DayRowsTotalsShareAndClaimDetail()
        マッサージ患者()
        Module_Calculate.Z_保険端数処理_月 = 0   ' 切捨
        Module_Calculate.Z_保険端数処理_日 = 1   ' 切上

        計算("0001")

        ' 3・10: 訪問1 3650 (+変形徒手 940, 温罨 180); 17: 訪問2 2500 + 温罨 + 特別地域; 24: 通所 1350 + 往療
        ' 2300 (no 訪問 kind); 28: 通所. 領収金額 = 合計 × 3割, 10円未満切上.
        Assert.Equal("3:3650/0/0/0/0/0/3650/1100 10:3650/940/180/0/0/0/4770/1440 17:2500/0/180/0/0/250/2930/880 " &
                     "24:1350/0/0/0/2300/0/3650/1100 28:1350/0/0/0/0/0/1350/410", 明細("0001"))
        ' 16350 × 3割 = 4905 → 切捨 4900
        Assert.Equal({5, 1, 3, 28, 13800, 2300, 250, 16350, 4900, 4900, 0},
                     {Module_Calculate.Z_施術日数, Module_Calculate.Z_往療日数, Module_Calculate.Z_施術開始日, Module_Calculate.Z_施術終了日,
                      Module_Calculate.Z_施術金額, Module_Calculate.Z_往療金額, Module_Calculate.Z_特別地域金額, Module_Calculate.Z_施術総金額,
                      Module_Calculate.Z_一部負担金, Module_Calculate.Z_自己負担金, Module_Calculate.Z_まる福負担金}.Select(Function(v) CInt(v)))
        Assert.Equal("10,", Module_Calculate.Z_従事施術日(1))

        With Module_Calculate.repDataSet
            Assert.Equal({2, 2700, 2, 7300, 1, 2500}, 値(.tblレセプト施術内容, "0001", "施術料0回数", "施術料0金額", "施術料1回数", "施術料1金額", "施術料2回数", "施術料2金額"))
            Assert.Equal({5, 2250, 0, 5, 5}, 値(.tblレセプト施術内容, "0001", "マ回数躰幹", "マ金額躰幹", "マ回数右上肢", "マ回数右下肢", "マ回数左下肢"))
            Assert.Equal({940, 1, 940, 1, 1, 0, 2, 360}, 値(.tblレセプト施術内容, "0001", "変形徒手単価", "変形徒手回数", "変形徒手金額",
                         "変形徒手回数右上肢", "変形徒手回数左上肢", "変形徒手回数右下肢", "温罨回数", "温罨金額"))
            Assert.Equal({2.5, 2300, 1, 2300, 0, 250, 1, 250}, 値(.tblレセプト往療, "0001", "往療距離", "往療単価", "往療回数", "往療金額",
                         "往療回数_加算", "特別地域単価", "特別地域回数", "特別地域金額"))
            Dim 施術日 As DataRow = .tblレセプト施術日.Select("患者ID='0001'")(0)
            Assert.Equal("/①/①/②/往/○", String.Join("/", {"1", "3", "10", "17", "24", "28"}.Select(Function(d) 施術日(d).ToString)))
        End With
    End Sub

    <Fact>
    Public Sub Massage_Receipt_MonthWithStatementAndOneDay()
        マッサージ患者()
        計算("0001")
        Module_Calculate.repDataSet.tbl領収書.Rows.Add("0001")

        Module_Calculate.領収書_月間データ作成(1)

        Dim 領収 As DataRow = Module_Calculate.repDataSet.tbl領収書(0)
        Assert.Equal("3-28 5", 領収("施術期間_日自") & "-" & 領収("施術期間_日至") & " " & 領収("施術日数"))
        ' 16350 × 3割 = 4905 → 四捨五入 4910
        Assert.Equal({16350, 4910, 13800, 2300, 250, 0}, 値(Module_Calculate.repDataSet.tbl領収書, "0001", "施術合計額", "一部負担金", "ﾏｯｻｰｼﾞ金額", "往療金額", "特別地域金額", "鍼灸金額"))
        Assert.Equal({2, 2700, 2, 7300, 1, 2500, 1, 2300, 1, 940}, 値(Module_Calculate.repDataSet.tbl領収書明細書, "0001", "施術料0回数", "施術料0金額",
                     "施術料1回数", "施術料1金額", "施術料2回数", "施術料2金額", "往療回数", "往療金額", "変形徒手回数", "変形徒手金額"))

        Module_Calculate.領収書_１日データ作成(0, 17)

        ' day 17: 2930 × 3割 = 879 → 四捨五入 880
        Assert.Equal("17-17 1", 領収("施術期間_日自") & "-" & 領収("施術期間_日至") & " " & 領収("施術日数"))
        Assert.Equal({2930, 880}, 値(Module_Calculate.repDataSet.tbl領収書, "0001", "施術合計額", "一部負担金"))
        Dim 施術日 As DataRow = Module_Calculate.repDataSet.tbl領収書施術日.Select("患者ID='0001'")(0)
        Assert.Equal("/②", 施術日("3").ToString & "/" & 施術日("17").ToString)
    End Sub

    <Fact>
    Public Sub Acupuncture_NeedleMoxaBoth_FirstVisitFeeAndElectro()
        ' 鍼・灸 (2術) with 電気鍼, 1割, first treatment on the 2nd with 初検料 (005_E: Z_初療日 = its day).
        患者(1, 1)
        Module_Calculate.Z_鍼灸 = 3
        Module_Calculate.Z_術数 = 2
        Module_Calculate.F_電気鍼FLG = 1
        Module_Calculate.Z_初療日 = 2
        Module_Calculate.Z_初検料FLG = 1
        施術日(2, 1, 1, 1)
        施術日(5, 1, 0, 1)
        施術日(9, 0, 1, 0)
        施術日(16, 1, 1, 0)

        計算("0002")

        ' 2: 2術 1770 + 初検 2230 + 電療 100; 5: 鍼 1610 + 電療; 9: 灸 1610; 16: 2術 1770.
        ' 領収金額 1割 四捨五入: 410, 171 → 170, 161 → 160, 177 → 180; month 9190 → 919 → 920.
        Assert.Equal("2:0/0/1770/100/0/0/4100/410 5:1610/0/0/100/0/0/1710/170 9:0/1610/0/0/0/0/1610/160 16:0/0/1770/0/0/0/1770/180", 明細("0002"))
        Assert.Equal({9190, 920}, {Module_Calculate.Z_施術総金額, Module_Calculate.Z_一部負担金}.Select(Function(v) CInt(v)))
        With Module_Calculate.repDataSet
            Assert.Equal({1, 2230, 1, 1610, 1, 1610, 2, 3540, 1770, 2, 200, 1}, 値(.tblレセプト施術内容, "0002", "初検料FLG", "初検料", "鍼回数", "鍼金額",
                         "灸回数", "灸金額", "鍼灸回数", "鍼灸金額", "鍼灸単価", "電療回数", "電療金額", "電気鍼FLG"))
            Assert.Equal({2, 3220, 2, 3540}, 値(.tblレセプト施術内容, "0002", "施術料0回数", "施術料0金額", "施術料0回数2", "施術料0金額2"))
        End With
    End Sub

    <Fact>
    Public Sub VisitOverBaseDistance_Month202409_ClaimAndVisitBreakdown()
        ' 2024/06-09 fees (016_Install): every 訪問n equals 通所, 往療 2300 up to 4 km and 2550 beyond,
        ' base distance 4.
        install.Sql("UPDATE [M_マッサージ料金] SET 訪問1=通所, 訪問2=通所, 訪問3=通所, 訪問4=通所 WHERE 料金FLG=0")
        install.Sql("UPDATE [M_往療料金] SET 往療料金=2550 WHERE 料金FLG=0 AND 料金ID=2")
        install.Sql("UPDATE [M_往療料金] SET 特別地域加算=0 WHERE 料金FLG=0")
        Module_ALL.M月度 = "2024/09/01"
        Module_Calculate.Z_往療基準距離 = 4
        患者(0, 3, 往療:=1, 施術所距離:=3.0)
        Module_Calculate.Z_部位数 = 1
        往療先(1, "山本", "岐阜市3", 6.5)
        施術日(4, 1, 0, 0, "施術所")
        施術日(11, 1, 0, 0, "山本")
        施術日(18, 1, 0, 0, "山本")
        施術日(25, 1, 0, 0)

        計算("0003")

        Assert.Equal("4:450/0/0/0/2300/0/2750/830 11:450/0/0/0/2550/0/3000/900 18:450/0/0/0/2550/0/3000/900 25:450/0/0/0/0/0/450/140", 明細("0003"))
        Assert.Equal({7400, 9200}, {Module_Calculate.Z_往療金額, Module_Calculate.Z_施術総金額}.Select(Function(v) CInt(v)))
        With Module_Calculate.repDataSet
            Assert.Equal({3, 2300, 1, 2300, 6.5, 2550, 2, 5100}, 値(.tblレセプト往療, "0003", "往療距離", "往療単価", "往療回数", "往療金額",
                         "往療距離_加算", "往療単価_加算", "往療回数_加算", "往療金額_加算"))
            Dim 旧 As DataRow = .tblレセプト旧往療.Select("患者ID='0003'")(0)
            Assert.Equal("3 1 / 6.5 2 11,18 / 0", 旧("往療距離_基準") & " " & 旧("往療回数_基準") & " / " & 旧("往療距離_加算1") & " " &
                         旧("往療回数_加算1") & " " & 旧("往療日1") & " / " & 旧("往療回数_加算2"))

            ' the breakdown reads the patient from tblレセプト患者's row n, as the print buttons leave it
            .tblレセプト患者.Rows.Add("0003", "患者3")
            .tblレセプト患者(0)("被保険者住所") = "岐阜市5"
            Module_Calculate.往療内訳表データ作成(0)

            Assert.Equal("4 施術所（岐阜市1-1） 鈴木 岐阜市5|11 山本（岐阜市3） 鈴木 岐阜市5|18 山本（岐阜市3） 鈴木 岐阜市5",
                         String.Join("|", .tbl往療内訳表.Select("", "行").Select(
                            Function(r) r("往療日") & " " & r("往療の起点") & " " & r("施術者名") & " " & r("施術した場所"))))
        End With
    End Sub

    <Fact>
    Public Sub Welfare_OwnShareByAmountAndByTenth()
        ' 2 parts at the clinic on three days (900 each), 3割, まる福 with a monthly own share of 500.
        患者(0, 3)
        Module_Calculate.Z_部位数 = 2
        Module_Calculate.Z_まる福種別 = 1
        Module_Calculate.Z_まる福自己負担割合 = 2
        Module_Calculate.Z_まる福自己負担額 = 500
        施術日(1, 1, 0, 0)
        施術日(8, 1, 0, 0)
        施術日(15, 1, 0, 0)

        計算("0004")

        ' 2700 × 3割 = 810: the patient pays 500, まる福 310; by day 270 each, the 500 used up in day order.
        Assert.Equal({2700, 810, 310, 500}, {Module_Calculate.Z_施術総金額, Module_Calculate.Z_一部負担金, Module_Calculate.Z_まる福負担金, Module_Calculate.Z_自己負担金}.Select(Function(v) CInt(v)))
        Assert.Equal({0, 40, 270}, Module_Calculate.repDataSet.tbl施術明細.Select("患者ID='0004'", "日").Select(Function(r) CInt(r("まる福負担額"))))

        ' 自己負担 1割: the patient pays 2700 × 1割 = 270, まる福 540; by day 90 each. The patient's rows are
        ' replaced, not added.
        Module_Calculate.Z_まる福自己負担割合 = 1
        計算("0004")

        Assert.Equal({810, 540, 270}, {Module_Calculate.Z_一部負担金, Module_Calculate.Z_まる福負担金, Module_Calculate.Z_自己負担金}.Select(Function(v) CInt(v)))
        Assert.Equal({180, 180, 180}, Module_Calculate.repDataSet.tbl施術明細.Select("患者ID='0004'", "日").Select(Function(r) CInt(r("まる福負担額"))))
    End Sub

    <Fact>
    Public Sub StatusSheet_FrequentMonthsFromEachMonthDatabase()
        ' 山田花子 (昭和20/3/5), first treated 2023/05: 16 days in 2024/10 and 2024/08, 10 in 2024/09.
        For Each m In {"202408", "202409", "202410"}
            Dim file As String = If(m = "202410", install.DataFile, install.AddMonth(m))
            TestInstall.Execute(file, "INSERT INTO [E_患者シート] (患者ID, 患者名, 機関ID, 集計月度, ﾃﾞｰﾀ登録日, [生年月日（年号）], [生年月日（年）], [生年月日（月）], [生年月日（日）]) " &
                                "VALUES ('0005', '山田花子', 1, '2024-08-01 00:00:00', '2024-08-01 00:00:00', 3, 20, 3, 5)")
            TestInstall.Execute(file, "INSERT INTO [E_患者シート（施術）] (患者ID) VALUES ('0005')")
            For d As Integer = 1 To If(m = "202409", 10, 16)
                TestInstall.Execute(file, "UPDATE [E_患者シート（施術）] SET 施術A" & d & "=1 WHERE 患者ID='0005'")
            Next
        Next

        Module_Calculate.状態記入書_頻回確認("山田花子", "1945/3/5", "2023/05/10 0:00:00")

        Assert.Equal("令和6年8月 令和6年10月 年月", String.Join(" ", Module_Calculate.Z状態記入書頻回.Take(3).Select(Function(h) h.年号 & h.年 & "年" & h.月 & "月")))
    End Sub
End Class
