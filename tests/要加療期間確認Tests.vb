Imports Xunit
Imports Z_要加療期間確認

''' <summary>009_Z Z_要加療期間確認: the patients whose consent period needs a decision, 許可 saved.</summary>
Public Class 要加療期間確認Tests
    ''' <summary>
    ''' Every patient has the same birth date, 機関ID and month 2024/10; the three ? are ID, name and
    ''' kana.
    ''' </summary>
    Private Const Patient As String = "INSERT INTO [E_患者シート] (患者ID,患者名,ﾌﾘｶﾞﾅ,生年月日（年号）,生年月日（年）,生年月日（月）,生年月日（日）,機関ID,集計月度,ﾃﾞｰﾀ登録日) VALUES (?,?,?,3,20,1,2,1,'2024-10-01 00:00:00','2024-10-01 00:00:00')"

    ''' <summary>
    ''' 202410 with 24 patients, listed by end date: 0004 no period (日付不正), 0003 ended in August
    ''' (期限切れ, permitted), 0001 right (report issued in July, treated 10+17+6 days in Aug-Oct),
    ''' 0002 ending a month late (期間不正), then 0005-0024 right.
    ''' </summary>
    Private Shared Function MakeInstall() As TestInstall
        Dim install As New TestInstall()
        ' Index 0 is a placeholder so names(i) matches ID i for the first four.
        Dim names = {"", "山田太郎", "鈴木花子", "佐藤次郎", "田中三郎"}
        For i = 1 To 24
            Dim id As String = i.ToString("0000")
            install.Sql(Patient, id, If(i <= 4, names(i), "患者" & i), "ｶﾅ" & id)
            ' 0001 is treated on 6 days and every other patient on 2, giving 24 calendar rows.
            TestInstall.Treat(install.DataFile, id, Enumerable.Range(1, If(i = 1, 6, 2)))
        Next
        install.Sql("INSERT INTO [E_患者シート（傷病）] (患者ID,初療年月日) SELECT 患者ID,'2020-01-15 00:00:00' FROM [E_患者シート]")
        ' The statement ends at WHERE 患者ID so each call appends its own condition; the ? are the
        ' start month and day and the end year, month and day, all 令和.
        Dim period = "UPDATE [E_患者シート（傷病）] SET 同意要加療期間_自（年号）='令和',同意要加療期間_自（年）=6,同意要加療期間_自（月）=?,同意要加療期間_自（日）=?," &
            "同意要加療期間_至（年号）='令和',同意要加療期間_至（年）=?,同意要加療期間_至（月）=?,同意要加療期間_至（日）=? WHERE 患者ID"
        ' 0005 to 0024 run from 令和6/9/1 to 令和7/2/28; 0004 keeps no period.
        install.Sql(period & ">'0004'", 9, 1, 7, 2, 28)
        install.Sql(period & "='0001'", 5, 10, 6, 10, 31)
        install.Sql(period & "='0002'", 6, 1, 6, 12, 31)
        install.Sql(period & "='0003'", 3, 1, 6, 8, 31)
        install.Sql("UPDATE [E_患者シート（傷病）] SET 加療期間許可FLG=1 WHERE 患者ID='0003'")
        install.Sql("UPDATE [E_患者シート（傷病）] SET 前回交付日（年号）='令和',前回交付日（年）=6,前回交付日（月）=7 WHERE 患者ID='0001'")
        ' 0001 also appears in August and September with 10 and 17 days, for the average and
        ' frequency columns.
        For Each m In {"202408", "202409"}
            Dim file As String = install.AddMonth(m)
            TestInstall.Execute(file, Patient, "0001", "山田太郎", "ﾔﾏﾀﾞ")
            TestInstall.Treat(file, "0001", Enumerable.Range(1, If(m = "202408", 10, 17)))
        Next
        Return install
    End Function

    Private Shared Function OpenForm() As 要加療期間確認
        Return Shown(New 要加療期間確認())
    End Function

    <Fact>
    Public Sub Start_ListsFlagsAverageAndFrequency_AndEscCloses()
        Using install = MakeInstall()
            Dim f = OpenForm()
            Assert.Contains("令和6年10月分", f.lbl_当月度.Text)
            ' Sorted by end date: no period first, then August, October, December; 0005 onwards
            ' end in 令和7.
            Assert.Equal({"0004", "0003", "0001", "0002"}, {f.lbl_患者ID00.Text, f.lbl_患者ID01.Text, f.lbl_患者ID02.Text, f.lbl_患者ID03.Text})
            Assert.Equal({"日付不正", "期限切れ", "", "期間不正", ""}, {f.lbl_不正00.Text, f.lbl_不正01.Text, f.lbl_不正02.Text, f.lbl_不正03.Text, f.lbl_不正04.Text})
            ' 0003 is ticked from its saved flag, 0001 shows Indeterminate and 0004 is unchecked.
            Assert.Equal({CheckState.Unchecked, CheckState.Checked, CheckState.Indeterminate}, {f.ckb_許可00.CheckState, f.ckb_許可01.CheckState, f.ckb_許可02.CheckState})
            Assert.Equal("06年 7月", f.lbl_前回交付02.Text)
            Assert.Equal("11", f.lbl_月平均02.Text)       ' (10 + 17 + 6) / 3 months
            Assert.Equal("1", f.lbl_頻回02.Text)          ' September: 16 days or more
            Assert.Equal("06年 5月10日", f.lbl_期間S02.Text)
            Assert.Equal("-", f.lbl_頻回00.Text)
            ' Scrolling by one puts 0003 in the first row.
            f.VScrollBar.Value = 1
            f.ckb_許可00.Checked = False                  ' 0003, on the page below the top
            KeyDown(f, Keys.Escape)                       ' back to the top, keeping the page's ticks
            ' The cleared tick stays with 0003, now back in row 01.
            Assert.Equal(CheckState.Unchecked, f.ckb_許可01.CheckState)
            Using answers As New Answerer(DialogResult.Yes)
                KeyDown(f, Keys.Escape)
                Assert.Equal({"終了しますが、よろしいですか？"}, answers.Texts)
            End Using
            Assert.False(f.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub F12_SavesTicksKeptWhilePaging_AndClearsTheCalendarOfPatientsNotPermitted()
        Using install = MakeInstall()
            Dim f = OpenForm()
            f.ckb_許可03.Checked = True       ' 0002 permitted
            f.ckb_許可01.Checked = False      ' 0003 no longer
            For i = 1 To 4
                ' Down on the last of the 20 rows scrolls one step each time; 24 patients allow at
                ' most 4.
                Raise(f.ckb_許可19, "OnPreviewKeyDown", New PreviewKeyDownEventArgs(Keys.Down))
            Next
            Assert.Equal(4, f.VScrollBar.Value)
            Assert.Equal("0024", f.lbl_患者ID19.Text)
            f.VScrollBar.Value = 0
            ' 0002's tick survived paging.
            Assert.Equal(CheckState.Checked, f.ckb_許可03.CheckState)
            Using answers As New Answerer(DialogResult.Yes, DialogResult.OK)
                f.Btn_F12.PerformClick()
                Assert.Equal({"保存", "要加療期間 確認"}, answers.Captions)
            End Using
            Assert.False(f.Visible)
            Dim flags = install.Query("SELECT 加療期間許可FLG FROM [E_患者シート（傷病）] WHERE 患者ID<='0004' ORDER BY 患者ID")
            ' 0001 had no tick and saves 0, 0002 is now 1, and 0003 and 0004 are 0.
            Assert.Equal({0, 1, 0, 0}, flags.Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))).ToArray())
            ' 24 calendar rows less the two of 0003 and 0004; 0001 keeps its row although saved as
            ' 0, and the count comes back as a Long, hence 22L.
            Assert.Equal(22L, install.Scalar("SELECT COUNT(*) FROM [E_患者シート（施術）]"))
            Assert.Null(install.Scalar("SELECT 患者ID FROM [E_患者シート（施術）] WHERE 患者ID IN ('0003','0004')"))
        End Using
    End Sub
End Class
