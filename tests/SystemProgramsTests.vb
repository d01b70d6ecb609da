Imports System.IO
Imports Xunit

''' <summary>
''' The system programs: 015_G 月次更新 (its start checks the USB key, always "no key" here, so its
''' update is driven from behind that check), 016_Install アップデート and 020_Z システム復元.
''' </summary>
Public Class SystemProgramsTests

    ''' <summary>月次更新 as its Load leaves it after the key check: the open month's database, the month and the next one.</summary>
    Private Shared Function 月次更新を開く() As G_月次更新.月次更新
        ' The project's default instance, so this helper and the start test share one form object
        ' until it is disposed.
        Dim f = G_月次更新.My.MyProject.Forms.月次更新
        ' GetAppPath reads the registry value TestInstall points at the installation, and it runs
        ' before DATA_Path is used in the connection string below.
        G_月次更新.Module_ALL.GetAppPath()
        Dim cnnType = GetType(G_月次更新.月次更新).Assembly.GetType("System.Data.OleDb.OleDbConnection")
        ' 202410 is TestInstall's default month, so this opens the open month's 鍼フォニー.dat under
        ' DATA_Path.
        G_月次更新.Module_ALL.Cnn = Activator.CreateInstance(cnnType, "PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & G_月次更新.Module_ALL.DATA_Path & "202410\鍼フォニー.dat;")
        G_月次更新.Module_ALL.Cnn.Open()
        G_月次更新.Module_ALL.Cmd = G_月次更新.Module_ALL.Cnn.CreateCommand
        ' M月度 is the month updated from and z更新月 the month to create, 2024/10 to 2024/11; the
        ' label's 令和6年11月 is that same November, and the refusal message later quotes it.
        G_月次更新.Module_ALL.M月度 = "2024/10/01"
        G_月次更新.Module_月次更新.z更新月 = #11/1/2024#
        f.lbl_更新月.Text = "令和6年11月"
        Return f
    End Function

    <Fact>
    Public Sub MonthlyUpdate_Start_StopsAtTheUsbKeyCheck()
        Using install As New TestInstall(), answers As New Answerer()
            ' Showing the form runs its start, whose key check fails, so exactly one message is
            ' expected and nothing after it may run.
            Dim f = Shown(G_月次更新.My.MyProject.Forms.月次更新)
            Assert.Contains("【認証失敗】USBキーが認証できません", answers.Texts.Single())
            Assert.True(f.IsDisposed)
            Assert.False(Directory.Exists(Path.Combine(install.Root, "Data", "202411")))
        End Using
    End Sub

    <Fact>
    Public Sub MonthlyUpdate_CarriesTheMonthIntoTheNext_AndASecondRunIsRefused()
        Using install As New TestInstall()
            ' born 昭和25/11/30 (74 at the end of 2024/11) and 昭和25/12/01 (73)
            install.Sql("INSERT INTO [E_患者シート] (患者ID, 患者名, 生年月日（年号）, 生年月日（年）, 生年月日（月）, 生年月日（日）, 年齢, 集計月度, [領収書（年）], [領収書（その他）], 返戻FLG, 初検料FLG, 機関ID) " &
                        "VALUES ('0001', '一郎', 3, 25, 11, 30, 73, '2024-10-01 00:00:00', '6', 500, 1, 1, 1), ('0002', '二郎', 3, 25, 12, 1, 73, '2024-10-01 00:00:00', '6', 0, 2, 0, 1)")
            ' The diagnosis row carries a finding, both flags and an issue month, all of which the
            ' new month must clear.
            install.Sql("INSERT INTO [E_患者シート（傷病）] (患者ID, 施術経過所見, 加療期間許可FLG, 施術報告書交付FLG, [交付日（月）]) VALUES ('0001', '良好', 1, 1, 10)")
            install.Sql("INSERT INTO [E_患者シート（施術）] (患者ID, 施術A1) VALUES ('0001', 1)")

            Dim f = 月次更新を開く()
            Using answers As New Answerer()
                Click(f.Btn_更新開始)
                ' Two messages only, the confirmation and the success; any error in between would
                ' add a third text.
                Assert.Equal({"月次更新を開始しますが、よろしいですか？", "月次更新は、正常に終了しました。"}, answers.Texts)
            End Using
            Assert.True(f.IsDisposed)

            Dim 翌月 As String = install.MonthFile("202411")
            Assert.Equal(#11/1/2024#, CDate(TestInstall.QueryFile(翌月, "SELECT 月度 FROM [M_管理]").Rows(0)(0)))
            Dim 患者 = TestInstall.QueryFile(翌月, "SELECT 患者ID, 年齢, 集計月度, [領収書（年）], [領収書（その他）], 返戻FLG, 初検料FLG FROM [E_患者シート] ORDER BY 患者ID")
            ' Both were stored as 73; after the update 0001 turns 74 within November and 0002 only
            ' in December, so ages are recomputed for the new month rather than copied.
            Assert.Equal({74, 73}, 患者.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("年齢"))))
            For Each r As DataRow In 患者.Rows
                Assert.Equal(#11/1/2024#, CDate(r("集計月度")))
                Assert.Equal("", r("領収書（年）"))
                ' The three columns were 500, 1, 1 for 0001 and 0, 2, 0 for 0002; a sum of 0
                ' stands for all three cleared.
                Assert.Equal(0, CInt(r("領収書（その他）")) + CInt(r("返戻FLG")) + CInt(r("初検料FLG")))
            Next
            Dim 傷病 = TestInstall.QueryFile(翌月, "SELECT 施術経過所見, 加療期間許可FLG, 施術報告書交付FLG, [交付日（月）] FROM [E_患者シート（傷病）]").Rows(0)
            ' Compared as strings, and DBNull's ToString is empty, so the finding passes whether
            ' it was cleared to an empty string or to null.
            Assert.Equal({"", "0", "0", "0"}, 傷病.ItemArray.Select(Function(v) v.ToString()))
            Assert.Equal(0, TestInstall.QueryFile(翌月, "SELECT * FROM [E_患者シート（施術）]").Rows.Count)
            ' the month updated from is left as it was
            Assert.Equal(1, CInt(install.Scalar("SELECT COUNT(*) FROM [E_患者シート（施術）]")))
            Assert.Equal(1, CInt(install.Scalar("SELECT 返戻FLG FROM [E_患者シート] WHERE 患者ID='0001'")))
            ' ReadIni turns line ends into vbLf, so this matches NAME=202411 on the line right
            ' after the section header, making November the open month.
            Assert.Contains("[DATASOURCE]" & vbLf & "NAME=202411", install.ReadIni("環境設定.INI"))

            f = 月次更新を開く()
            Using answers As New Answerer()
                Click(f.Btn_更新開始)
                Assert.Equal("令和6年11月分は、既に更新済みです。" & vbNewLine & "月次更新は出来ません", answers.Texts(1))
            End Using
            ' Unlike a successful run, the refusal is not checked to close the form, so it is
            ' closed here before the installation is removed.
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub MonthlyUpdate_ThatFails_LeavesNoMonthBehind_SoItCanRunAgain()
        Using install As New TestInstall()
            ' Dropping this view from the open month makes the update fail after its confirmation.
            install.Sql("DROP VIEW [Q_Z月次更新（年齢更新）]")
            Dim f = 月次更新を開く()
            Using answers As New Answerer()
                Click(f.Btn_更新開始)
                Assert.StartsWith("エラーが発生しました。月次更新を中断します。", answers.Texts(1))
                Assert.StartsWith("月次更新は、失敗しました。（datファイルがありません）", answers.Texts(2))
            End Using
            ' No 202411 folder and the INI still naming 202410 are what let the next run through
            ' instead of refusing it as already done.
            Assert.False(Directory.Exists(Path.Combine(install.Root, "Data", "202411")))
            Assert.Contains("[DATASOURCE]" & vbLf & "NAME=202410", install.ReadIni("環境設定.INI"))
        End Using
    End Sub

    ''' <summary>The folder the update program copies from: its own folder (here the tests').</summary>
    Private Shared ReadOnly 更新元 As String = Path.GetDirectoryName(GetType(Install_アップデート.アップデート).Assembly.Location)

    <Fact>
    Public Sub Update_OverACurrentInstallation_RunsNoStep_CopiesTheFiles_AndSaysDone()
        Using install As New TestInstall()
            install.AddMonth("202409")
            Directory.CreateDirectory(Path.Combine(install.Root, "SysRestore"))
            For Each file In {"202409", "202410"}.Select(Function(m) install.MonthFile(m))
                ' A name with 会長 in every month; the assertions afterwards require it unchanged,
                ' showing that no data step ran on this installation.
                TestInstall.Execute(file, "UPDATE [M_機関] SET 代理人名='岐阜県鍼灸マッサージ師会 会長 岐阜太郎'")
            Next
            install.WriteIni("余白設定.INI", "レセプト様式", "TYPE", "2")
            Dim 更新 = {"Exe\E_更新.exe", "Reports\R_更新.rpt", "SysRestore\Z_更新.exe"}
            For Each f In 更新
                ' Backslashes become slashes so that GetDirectoryName and Combine see the
                ' subfolder where the separator is a slash.
                Directory.CreateDirectory(Path.Combine(更新元, Path.GetDirectoryName(f.Replace("\", "/"))))
                File.WriteAllText(Path.Combine(更新元, f.Replace("\", "/")), "新版")
            Next
            ' 更新元 is the test binaries' folder and outlives the TestInstall, so Finally removes
            ' what was written into it even when an assertion fails.
            Try
                Using answers As New Answerer()
                    Dim form = Shown(New Install_アップデート.アップデート)
                    form.Btn_開始.PerformClick()
                    Assert.Equal({"アップデートを開始しますが　よろしいですか？",
                                  "アップデートが完了しました" & vbCrLf & "シンフォニーを起動し　正常動作を確認して下さい"}, answers.Texts)
                End Using
                For Each f In 更新
                    Assert.Equal("新版", File.ReadAllText(Path.Combine(install.Root, f.Replace("\", "/"))))
                Next
                ' Ver241001 would have split the name before 会長
                For Each file In {"202409", "202410"}.Select(Function(m) install.MonthFile(m))
                    Assert.Equal("岐阜県鍼灸マッサージ師会 会長 岐阜太郎", TestInstall.QueryFile(file, "SELECT 代理人名 FROM [M_機関]").Rows(0)(0))
                Next
                Assert.Contains("[レセプト様式]" & vbLf & "TYPE=1", install.ReadIni("余白設定.INI"))
            Finally
                For Each d In {"Exe", "Reports", "SysRestore"}
                    Directory.Delete(Path.Combine(更新元, d), True)
                Next
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Update_OutsideGifu_StopsWithItsMessage()
        Using install As New TestInstall(), answers As New Answerer()
            ' With AICHI as the prefecture the start refuses to go on, so one message and a
            ' disposed form are all that is expected.
            install.WriteIni("バージョン.INI", "SYSTEM", "PREFECTURE", "AICHI")
            Dim form = Shown(New Install_アップデート.アップデート)
            Assert.Equal("このシステムは【岐阜県バージョン】ではありません。" & vbCrLf & "アップデートは終了します。", answers.Texts.Single())
            Assert.True(form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub Restore_NeedsADrive_ThenReplacesDataReportsAndExeFromTheBackup()
        Dim cwd As String = Directory.GetCurrentDirectory()
        Dim drive As String = Path.Combine(Path.GetTempPath(), "suite-test-drive-" & Guid.NewGuid().ToString("N"))
        Using install As New TestInstall()
            File.WriteAllText(Path.Combine(install.Root, "Reports", "R_帳票.rpt"), "バックアップ時")
            ' the backup as バックアップ makes it: the installation copied to <drive>:\Symphony BackUp\Symphony.BK
            ' (here "X:" is a folder under the current folder)
            Directory.CreateDirectory(drive)
            Directory.SetCurrentDirectory(drive)
            My.Computer.FileSystem.CopyDirectory(install.Root, Path.Combine(drive, "X:", "Symphony BackUp", "Symphony.BK"))
            Try
                ' Everything changed from here on must be undone by the restore: a patient row, a
                ' new month, a changed report and an extra exe.
                install.Sql("INSERT INTO [E_患者シート] (患者ID, 患者名) VALUES ('0001', 'バックアップ後')")
                install.AddMonth("202411")
                File.WriteAllText(Path.Combine(install.Root, "Reports", "R_帳票.rpt"), "バックアップ後")
                File.WriteAllText(Path.Combine(install.Root, "Exe", "後から.exe"), "")

                Dim form As New Z_システム復元.Z_システム復元
                Using answers As New Answerer()
                    Shown(form)
                    form.Btn_復元.PerformClick()
                    Assert.Equal({"バックアップ元を確認して下さい"}, answers.Texts)
                    ' The drive item begins with X, the name of the folder the backup was copied
                    ' into; selecting the last item picks it.
                    form.Cmb_ドライブ.Items.Add("X：リムーバブルディスク")
                    form.Cmb_ドライブ.SelectedIndex = form.Cmb_ドライブ.Items.Count - 1
                    form.Btn_復元.PerformClick()
                    Assert.Equal("システム復元が完了しました。", answers.Texts.Last())
                End Using
                Assert.True(form.IsDisposed)

                ' A count of 0 shows the open month's file was replaced by the backup copy, which
                ' had no patients.
                Assert.Equal(0, CInt(install.Scalar("SELECT COUNT(*) FROM [E_患者シート]")))
                Assert.False(Directory.Exists(Path.Combine(install.Root, "Data", "202411")))
                Assert.Equal("バックアップ時", File.ReadAllText(Path.Combine(install.Root, "Reports", "R_帳票.rpt")))
                ' A file added after the backup is gone, so Exe is replaced, not merged.
                Assert.False(File.Exists(Path.Combine(install.Root, "Exe", "後から.exe")))
                Assert.True(File.Exists(Path.Combine(install.Root, "Exe", "環境設定.INI")))
            Finally
                ' Put back before the delete so the process no longer points into the folder being
                ' removed.
                Directory.SetCurrentDirectory(cwd)
                Directory.Delete(drive, True)
            End Try
        End Using
    End Sub
End Class
