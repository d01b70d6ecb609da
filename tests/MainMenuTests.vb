Imports System.IO
Imports Xunit
Imports 鍼フォニー

''' <summary>
''' 001_part 鍼フォニー, the main menu. Its start checks the USB key (always "no key" here) and stops;
''' the jobs are driven from behind that check: 起動処理 (the start after the check) on the menu that
''' the modules use (its default instance, never shown), then its buttons and dialogs.
''' </summary>
Public Class MainMenuTests

    ''' <summary>The menu the modules write to, started from behind the key check.</summary>
    Private Shared Function 起動() As メインメニュー
        鍼フォニー.My.MyProject.Forms.メインメニュー = Nothing
        ' Clearing the default instance first makes My.Forms build a fresh menu, so no state
        ' carries over from an earlier test. 起動処理 is called directly, going round the key check
        ' that Show would run.
        Dim menu = 鍼フォニー.My.MyProject.Forms.メインメニュー
        menu.起動処理()
        Return menu
    End Function

    ''' <summary>The ids of this process's child processes (the programs the menu started).</summary>
    Private Shared Function 子プロセス() As List(Of Integer)
        ' Finds child processes by reading /proc/<pid>/stat. After the command name's closing
        ' parenthesis come the state and then the parent pid. Entries that cannot be read, such as
        ' a process that has already exited, are skipped.
        Dim ids As New List(Of Integer)
        For Each d In Directory.GetDirectories("/proc")
            Dim stat As String = ""
            Try
                stat = File.ReadAllText(Path.Combine(d, "stat"))
            Catch ex As Exception
                Continue For
            End Try
            ' Cutting at the last ')' copes with names that contain spaces or parentheses. For
            ' example, "1234 (a b) S 1000 …" leaves "S 1000 …", whose field 1, "1000", is compared
            ' with this process's id.
            If stat.Substring(stat.LastIndexOf(")"c) + 2).Split(" "c)(1) = CStr(Process.GetCurrentProcess().Id) Then ids.Add(CInt(Path.GetFileName(d)))
        Next
        Return ids
    End Function

    <Fact>
    Public Sub Start_StopsAtTheUsbKeyCheck()
        Using install As New TestInstall(), answers As New Answerer()
            鍼フォニー.My.MyProject.Forms.メインメニュー = Nothing
            ' Showing the menu runs the normal start. The key check fails with a single message,
            ' the menu disposes itself, and the heading keeps its starting text.
            Dim menu = Shown(鍼フォニー.My.MyProject.Forms.メインメニュー)
            Assert.Contains("【認証失敗】USBキーが認証できません", answers.Texts.Single())
            Assert.True(menu.IsDisposed)
            Assert.Equal("鍼フォニー　起動中・・・", menu.lbl_見出.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Start_ShowsMonthPractitionerVersion_AndOffersTheUpdateOnlyInTheLatestMonth()
        Using install As New TestInstall()
            install.Sql("UPDATE [M_機関] SET 施術者名='施術　太郎' WHERE 機関ID=1")
            Dim menu = 起動()
            ' The default install's month 2024/10 shows as 令和6年 10月度. The monthly update is
            ' enabled because no later month exists.
            Assert.Equal("鍼フォニー [令和6年 10月度]", menu.lbl_見出.Text)
            Assert.Equal("（施術者） 施術　太郎", menu.lbl_施術者名.Text)
            Assert.Equal("岐阜県版 Ver.241001", menu.lbl_Ver番号.Text)
            Assert.Equal("2024/10/01", Module_ALL.M月度)
            Assert.True(menu.Btn_月次更新.Enabled)

            ' Once a later month folder exists, a fresh start disables the monthly update.
            install.AddMonth("202411")
            menu = 起動()
            Assert.False(menu.Btn_月次更新.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Start_WithoutTheMonthFolderOrItsRow_SaysSo()
        Using install As New TestInstall(), answers As New Answerer()
            ' An INI month with no folder fails the database read. The message names that month,
            ' and the heading is marked 月度不正.
            install.WriteIni("環境設定.INI", "DATASOURCE", "NAME", "202409")
            Dim menu = 起動()
            Assert.StartsWith("データベース読み込みに失敗しました。(202409)", answers.Texts.Single())
            Assert.Equal("鍼フォニー [ ** 月度不正 ** ]", menu.lbl_見出.Text)

            install.WriteIni("環境設定.INI", "DATASOURCE", "NAME", "202410")
            ' A valid month with an empty M_管理 fails at the management master. Its message is the
            ' second one caught by the same Answerer.
            install.Sql("DELETE FROM [M_管理]")
            menu = 起動()
            Assert.Equal("【管理マスタ】に不備があります。システムを起動できません。", answers.Texts(1))
        End Using
    End Sub

    <Fact>
    Public Sub MonthSwitch_ListsTheMonths_WritesTheIni_AndRereadsTheMonth()
        Using install As New TestInstall()
            ' With two older months added, the dialog lists every month newest first in era form,
            ' with the current month preselected.
            install.AddMonth("202408")
            install.AddMonth("202409")
            Dim menu = 起動()
            Dim shown As New List(Of String)
            Using answers As New Answerer() With {.OnForm = Sub(f)
                                        Dim d = DirectCast(f, 月度切替Dialog)
                                        shown.AddRange(DirectCast(d.Cmb_月度.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("月度"))))
                                        Assert.Equal("2024/10/01", d.Cmb_月度.SelectedValue)
                                        ' Switching to 2024/09/01 writes NAME=202409 to the INI
                                        ' and updates Dataフォルダ, M月度 and the heading. The update is
                                        ' disabled because 202409 is not the latest month.
                                        d.Cmb_月度.SelectedValue = "2024/09/01"
                                        d.Btn_月度切替.PerformClick()
                                    End Sub}
                Click(menu.Btn_月度切替)
            End Using
            Assert.Equal({"令和6年10月度", "令和6年9月度", "令和6年8月度"}, shown)
            Assert.Contains("[DATASOURCE]" & vbLf & "NAME=202409", install.ReadIni("環境設定.INI"))
            Assert.Equal("202409", Module_MENU.Dataフォルダ)
            Assert.Equal("2024/09/01", Module_ALL.M月度)
            Assert.Equal("鍼フォニー [令和6年 9月度]", menu.lbl_見出.Text)
            Assert.False(menu.Btn_月次更新.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub MonthSwitch_WithNoMonthFolder_ListsNone_AndSwitchesNothing()
        Using install As New TestInstall()
            起動()
            ' Removing the current month's folder after the start leaves the dialog with no data
            ' source. Switching then changes nothing, and the INI keeps 202410.
            Directory.Delete(Path.Combine(install.Root, "Data", install.MonthFolder), True)
            Dim d As New 月度切替Dialog
            d.Show()
            Assert.Null(d.Cmb_月度.DataSource)
            d.Btn_月度切替.PerformClick()
            d.Close()
            Assert.Contains("[DATASOURCE]" & vbLf & "NAME=202410", install.ReadIni("環境設定.INI"))
        End Using
    End Sub

    <Fact>
    Public Sub PractitionerSwitch_WritesTheIniAndTheDatabase_AndShowsTheName()
        Using install As New TestInstall()
            ' The list shows the install's own row with an empty name, followed by this second
            ' practitioner with id 2.
            install.Sql("INSERT INTO [M_機関] (機関ID, 施術者名) VALUES (2, '鍼　花子')")
            Dim menu = 起動()
            Dim names As New List(Of String)
            Using answers As New Answerer() With {.OnForm = Sub(f)
                                        Dim d = DirectCast(f, 施術者切替Dialog)
                                        names.AddRange(DirectCast(d.Cmb_施術者.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("施術者名"))))
                                        ' Choosing id 2 writes NO=2 under [PERSON], sets 機関ID to 2
                                        ' in M_管理, and puts the new name on the menu label.
                                        d.Cmb_施術者.SelectedValue = 2
                                        d.Btn_施術者切替.PerformClick()
                                    End Sub}
                Click(menu.Btn_施術者切替)
            End Using
            Assert.Equal({"", "鍼　花子"}, names)
            Assert.Contains("[PERSON]" & vbLf & "NO=2", install.ReadIni("環境設定.INI"))
            Assert.Equal(2L, CLng(install.Scalar("SELECT 機関ID FROM [M_管理]")))
            Assert.Equal("（施術者） 鍼　花子", menu.lbl_施術者名.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExpiryLists_SayWhenEmpty_AndPreviewBothReports()
        Using install As New TestInstall()
            Dim menu = 起動()
            Using answers As New Answerer()
                ' With no patients, each list reports that it has no data, one message each,
                ' expiry list first.
                Click(menu.Btn_期限切れリスト)
                Assert.Equal({"「要加療期間期限切れリスト」データはありません。", "「満65歳、満70歳及び満75歳到達者」データはありません。"}, answers.Texts)
            End Using

            ' consent ends in 11 and 12 (listed) and 2025/1 (not); born 1959/10/15 turns 65 in 11
            For Each p In {({"0001", "令和", "6", "11"}), ({"0002", "令和", "6", "12"}), ({"0003", "令和", "7", "1"})}
                ' Everyone is born in era code 3, year 34, on day 15. 0001 is born in month 10 and
                ' the others in month 3, so only 0001 appears in the age list.
                install.Sql("INSERT INTO [E_患者シート] (患者ID, 患者名, 生年月日（年号）, 生年月日（年）, 生年月日（月）, 生年月日（日）, 機関ID) VALUES (?, ?, 3, 34, ?, 15, 1)",
                            p(0), "患者" & p(0), If(p(0) = "0001", 10, 3))
                install.Sql("INSERT INTO [E_患者シート（傷病）] (患者ID, 同意要加療期間_至（年号）, 同意要加療期間_至（年）, 同意要加療期間_至（月）, 同意要加療期間_至（日）) VALUES (?, ?, ?, ?, 20)",
                            p(0), p(1), CInt(p(2)), CInt(p(3)))
            Next
            Dim reports As List(Of ReportShot)
            Using answers As New Answerer()
                Click(menu.Btn_期限切れリスト)
                Assert.Empty(answers.Texts)
                reports = answers.Reports
            End Using
            ' With data, no messages appear and two reports are previewed: the expiry list, then
            ' the age list. The two year-month texts differ: the age list has a space before the
            ' month.
            Assert.IsType(Of R要加療期間期限切れリスト)(reports(0).Document)
            Assert.IsType(Of R満年齢リスト)(reports(1).Document)
            Dim ds = DirectCast(reports(0).Document.DataSource, DataSet_期限切れリスト)
            Assert.Equal({"0001", "0002"}, ds.tbl期限切れリスト.Select(Function(r) r.患者ID))
            Assert.Equal("令和6年11月", ds.tbl期限切れリスト(0).R年月)
            Dim age = ds.tbl満年齢リスト.Single()
            Assert.Equal("0001", age.患者ID)
            Assert.Equal(65S, age.年齢)
            Assert.Equal("令和6年 11月", age.R年月)
        End Using
    End Sub

    <Fact>
    Public Sub AgeList_InDecember_GivesTheAgeReachedInJanuary()
        ' In month 202412 the age list looks ahead to January, 令和7年 1月. There are no consent rows,
        ' so only the age report is produced, hence Single.
        Using install As New TestInstall("202412")
            ' born 昭和25/1/10 (75 in 2025/1) and 昭和35/1/1 (65 on 2024/12/31)
            install.Sql("INSERT INTO [E_患者シート] (患者ID, 患者名, 生年月日（年号）, 生年月日（年）, 生年月日（月）, 生年月日（日）, 機関ID) VALUES ('0001', '一郎', 3, 25, 1, 10, 1), ('0002', '二郎', 3, 35, 1, 1, 1)")
            Dim menu = 起動()
            Dim reports As List(Of ReportShot)
            Using answers As New Answerer()
                Click(menu.Btn_期限切れリスト)
                reports = answers.Reports
            End Using
            Dim ages = DirectCast(reports.Single().Document.DataSource, DataSet_期限切れリスト).tbl満年齢リスト.OrderBy(Function(r) r.患者ID)
            Assert.Equal({75S, 65S}, ages.Select(Function(r) r.年齢))
            Assert.Equal("令和7年 1月", ages.First().R年月)
        End Using
    End Sub

    <Fact>
    Public Sub Programs_StartFromTheMenuAndTheSheet_AndCloseWhenTheyClose()
        Using install As New TestInstall()
            ' any program will do: a copy of M_傷病名 under each name, with what it needs beside it
            Dim bin As String = Path.GetDirectoryName(GetType(メインメニュー).Assembly.Location)
            For Each f In Directory.GetFiles(bin, "*.so").Concat({Path.Combine(bin, "CrystalDecisions.dll")})
                File.Copy(f, Path.Combine(install.Root, "Exe", Path.GetFileName(f)))
            Next
            ' One program is copied under both names the buttons start. M_医師 is copied under its
            ' own name.
            For Each name In {"E_日計入力", "M_傷病名"}
                File.Copy(Path.Combine(bin, "M_傷病名.exe"), Path.Combine(install.Root, "Exe", name & ".exe"))
                File.Copy(Path.Combine(bin, "M_傷病名.exe.config"), Path.Combine(install.Root, "Exe", name & ".exe.config"))
            Next
            File.Copy(Path.Combine(bin, "M_医師.exe"), Path.Combine(install.Root, "Exe", "M_医師.exe"))
            File.Copy(Path.Combine(bin, "M_医師.exe.config"), Path.Combine(install.Root, "Exe", "M_医師.exe.config"))
            ' Taking the child list before the start means only processes started here are
            ' counted: one from the menu and two from the sheet's buttons, 3 in all.
            Dim before = 子プロセス()
            Dim menu = 起動()
            Click(menu.Btn_日計表)
            Dim sheet As New 基本業務
            sheet.Show()
            sheet.Btn_傷病名.PerformClick()
            sheet.Btn_同意医師.PerformClick()
            Dim started = 子プロセス().Except(before).Select(Function(id) Process.GetProcessById(id)).ToList()
            Try
                Assert.Equal(3, started.Count)
                ' After two seconds all three must still be running, so none exited as soon as it
                ' started.
                Threading.Thread.Sleep(2000)
                Assert.True(started.All(Function(p) Not p.HasExited))
                Using answers As New Answerer()
                    ' back to the menu, whose start stops at the key check and closes it
                    sheet.Btn_戻る.PerformClick()
                    Assert.Contains("【認証失敗】USBキーが認証できません", answers.Texts.Single())
                End Using
                ' Each child must exit within ten seconds of going back to the menu. Finally kills
                ' any still running so a failure leaves nothing behind.
                Assert.True(started.All(Function(p) p.WaitForExit(10000)))
            Finally
                started.Where(Function(p) Not p.HasExited).ToList().ForEach(Sub(p) p.Kill())
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Backup_ListsNoDriveButTheSystemOne_AndNeedsADrive()
        Using install As New TestInstall()
            起動()
            ' The dialog lists no drive, keeps D as the default letter, and refuses the backup
            ' after the confirmation. Closing it writes DRIVE=D under [BACKUP].
            Dim dlg As New バックアップDialog
            Using answers As New Answerer()
                dlg.Show()
                ' the drives DriveInfo lists here ("/") hold the installation itself
                Assert.Empty(dlg.Cmb_ドライブ.Items)
                Assert.Equal("D", dlg.BKドライブ名)
                dlg.Btn_BUp.PerformClick()
                Assert.Equal({"バックアップを開始しますが、よろしいですか？", "バックアップ先を確認して下さい"}, answers.Texts)
                dlg.Close()
            End Using
            Assert.Contains("[BACKUP]" & vbLf & "DRIVE=D", install.ReadIni("環境設定.INI"))
        End Using
    End Sub

    <Fact>
    Public Sub DataDelete_RemovesTheMonthsOlderThanTheSpan_AndCountsThem()
        Using install As New TestInstall()
            ' Four month folders older than the current one are made, plus one folder whose name
            ' is not a month.
            For Each m In {"201810", "201909", "201910", "201911", "控え"}   ' 控え: not a month, kept
                Directory.CreateDirectory(Path.Combine(install.Root, "Data", m))
            Next
            起動()
            Dim sheet As New 基本業務
            sheet.Show()
            Using answers As New Answerer() With {.OnForm = Sub(f)
                                        Dim d = DirectCast(f, データ削除Dialog)
                                        ' Choosing the first year entry, 2019年10月, removes 201810,
                                        ' 201909 and 201910, giving the count of 3. 201911, the
                                        ' current 202410, and 控え stay.
                                        d.Cmb_削除年.SelectedIndex = 0
                                        d.Btn_データ削除.PerformClick()
                                    End Sub}
                sheet.Btn_データ削除.PerformClick()
                Assert.Contains("【 2019年10月 】以前のデータが削除されます。", answers.Texts(0))
                Assert.Contains("【 3件 】", answers.Texts(1))
            End Using
            Using answers As New Answerer()
                sheet.Close()   ' shows the menu again: its start stops at the key check
            End Using
            Assert.Equal({"201911", "202410", "控え"}, Directory.GetDirectories(Path.Combine(install.Root, "Data")).Select(Function(d) Path.GetFileName(d)).OrderBy(Function(n) n))
        End Using
    End Sub
End Class
