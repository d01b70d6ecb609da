Imports System.IO
Imports Xunit
Imports E_患者シート

''' <summary>
''' 002_E E_患者シート: the patient sheet and its sheets, from the start. The new-patient and
''' open-patient jobs sit behind the USB-key check at 処理区分 + Enter, which refuses here: the tests
''' set the state that Enter sets after the check (AfterKeyCheck) and go on from there.
''' </summary>
Public Class PatientSheetTests

    ''' <summary>Starts E_患者シート's main window as the program does (its sheets made anew, as a new process has them).</summary>
    Private Shared Function Start() As 患者シート
        ' Each sheet is rebuilt in the shared module before the main window opens, so no test sees
        ' a sheet that an earlier test closed, disposed or left filled.
        Module_患者シート共有.F施術シート = New 施術シート
        Module_患者シート共有.F傷病シート = New 傷病シート
        Module_患者シート共有.F保険証シート = New 保険証シート
        Module_患者シート共有.F報告書シート = New 報告書シート
        ' A fresh DataSet_Combo leaves the lists empty until the window fills them from this
        ' test's own masters.
        Module_患者シート共有.cmbDataSet = New DataSet_Combo
        ' In VB the array bound is the last index, so this holds 16 visit rows, indexes 0 to 15.
        Module_患者シート共有.M往療明細データ = New Module_患者シート共有.往療明細(15) {}
        ' This is the My.Forms default instance. Once Finish has closed and disposed it, the next
        ' read of this property builds a new window.
        Dim f As 患者シート = E_患者シート.My.MyProject.Forms.患者シート
        f.Show()
        ' Showing the window queues its load and shown work; pumping lets that work finish before
        ' any test reads the controls.
        Pump()
        Return f
    End Function

    Private Shared Sub Finish(f As 患者シート)
        ' Closing the print sheets and the main window can raise questions. The Answerer replies
        ' to them, so no test blocks on a modal box.
        Using New Answerer()
            ' ToList takes a copy first, because closing a form removes it from
            ' Application.OpenForms while the loop runs.
            For Each sheet In Application.OpenForms.OfType(Of 印刷シート).ToList()
                sheet.Close()
            Next
            f.Close()
        End Using
        ' A final pump lets the close events run before the install behind the test is torn down.
        Pump()
    End Sub

    ''' <summary>
    ''' The state 処理区分_KeyDown sets after the USB-key check for mode 1 (新規): the next 患者ID and
    ''' the sheet open for input.
    ''' </summary>
    Private Shared Sub AfterKeyCheckNew(f As 患者シート)
        ' Index 0 of 処理区分 is "1 新規", as the startup test shows.
        f.処理区分.SelectedIndex = 0
        Module_ALL.Cmd.CommandText = "SELECT MAX(患者ID) AS ID FROM [E_患者シート]"
        ' Convert.ToString turns a DBNull MAX from an empty table into "", so the first patient
        ' falls to the "0001" branch.
        Dim id As String = Convert.ToString(Module_ALL.Cmd.ExecuteScalar)
        ' Worked case: when the MAX is "0001", Integer.Parse gives 1, adding one gives 2, and D4
        ' pads it to "0002". An empty table gives "0001".
        f.患者ID.Text = If(id = "", "0001", String.Format("{0:D4}", Integer.Parse(id) + 1))
        f.続柄.SelectedIndex = 0
        f.保険種別.SelectedIndex = 0
        f.まる福.SelectedIndex = 0
        f.連続発行FLG.Checked = True
        ' The disease sheet's two cause boxes start as "不詳" for a new patient, as the Enter
        ' handler leaves them.
        F傷病シート.業務上その他.Text = "不詳"
        F傷病シート.発病の原因.Text = "不詳"
        ' The mode box is locked and the input panels are opened. This is the pair that a save
        ' later reverses, as the F12 test checks.
        f.処理区分.Enabled = False
        f.lbl_患者ID.Enabled = True
        f.Panel左.Enabled = True
        f.Panel右.Enabled = True
        f.連続発行FLG.Enabled = True
        f.Btn_保存.Enabled = True
        f.患者名.Focus()
    End Sub

    ''' <summary>Modes 2-4 after the key check (the ID box opened), then Enter in the ID box when an ID is given.</summary>
    Private Shared Sub OpenAfterKeyCheck(f As 患者シート, modeIndex As Integer, id As String)
        ' Index 1, 2 or 3 stands for modes 2, 3 or 4: edit, delete and copy, as the tests using it
        ' show.
        f.処理区分.SelectedIndex = modeIndex
        f.Btn_検索.Enabled = True
        f.処理区分.Enabled = False
        f.患者ID.Enabled = True
        f.lbl_患者ID.Enabled = True
        f.患者ID.Text = id
        ' With an empty ID, the tests go through Btn_検索 instead, so Enter is not pressed.
        If id <> "" Then KeyDown(f.患者ID, Keys.Enter)
    End Sub

    Private Shared Sub SelectItem(c As ComboBox, text As String)
        ' FindStringExact gives -1 when the text is missing, which leaves the combo with no
        ' selection and no exception.
        c.SelectedIndex = c.FindStringExact(text)
    End Sub

    ''' <summary>
    ''' A massage patient (3 parts, 温罨法, home visits from 自宅 5.0 km) of the late-elderly insurance
    ''' with a まる福 welfare number, entered through the sheets as a user does, with treatment on
    ''' days 1, 8, 15 and 22 (the first at the clinic, the others at home).
    ''' </summary>
    Private Shared Sub EnterMassagePatient(f As 患者シート, name As String)
        f.患者名.Text = name
        f.カナ.Text = "ﾔﾏﾀﾞﾀﾛｳ"
        SelectItem(f.年号, "昭和")
        f.年.Text = "20"
        f.月.Text = "5"
        f.日.Text = "10"
        SelectItem(f.まる福, "重度障害者")
        ' The massage option, 3 parts with three boxes ticked, and 温罨法 index 1 are the settings
        ' the save checks against each other. Ticking a fourth box or choosing another part count
        ' makes the save refuse.
        f.Opt_マッサージ.Checked = True
        f.マッサージ部位数.SelectedIndex = 3
        f.Chk_前体幹.Checked = True
        f.Chk_前右腕.Checked = True
        f.Chk_前左腕.Checked = True
        f.温罨法等.SelectedIndex = 1
        f.Opt_往療あり.Checked = True
        f.Chk_往療理由1.Checked = True
        ' A visit distance for the clinic and one home row (row 0) make up the smallest valid
        ' visit list.
        f.施術所_距離.Text = "1.0"
        f.往療明細_前患家名0.Text = "自宅"
        f.往療明細_住所0.Text = "岐阜市司町1"
        f.往療明細_距離0.Text = "5.0"

        ' Each sheet's button hides the current sheet and shows the next. Each Assert on Visible
        ' confirms that the move was allowed.
        f.Btn_傷病.PerformClick()
        With F傷病シート
            Assert.True(.Visible)
            ' The colon puts several statements on one line. The first treatment date of 令和6年10月1日
            ' falls in the month the install starts in.
            SelectItem(.初療年号, "令和") : .初療年.Text = "6" : .初療月.Text = "10" : .初療日.Text = "1"
            .傷病名.Text = "腰痛症"
            .症状.Text = "腰部痛"
            .同意医師名.Text = "佐藤一郎" : .同意フリガナ.Text = "ｻﾄｳｲﾁﾛｳ" : .同意病院名.Text = "岐阜中央病院" : .同意住所.Text = "岐阜市"
            SelectItem(.同意年号, "令和") : .同意年.Text = "6" : .同意月.Text = "9" : .同意日.Text = "20"
            SelectItem(.同意自年号, "令和") : .同意自年.Text = "6" : .同意自月.Text = "10" : .同意自日.Text = "1"
            SelectItem(.同意至年号, "令和") : .同意至年.Text = "7" : .同意至月.Text = "3" : .同意至日.Text = "31"
            .Btn_保険証.PerformClick()
        End With
        With F保険証シート
            Assert.True(.Visible)
            .保険者番号.Text = "39211234"
            .保険者名.Text = "岐阜県後期高齢者医療広域連合"
            .後高_市町村名.Text = "岐阜市"
            .記号.Text = "岐A"
            .番号.Text = "12345678"
            ' The welfare number goes with the 重度障害者 まる福 picked on the patient sheet. Saving also
            ' adds it to M_福祉番号.
            .福祉番号.Text = "81210001"
            .市町村名.Text = "岐阜市"
            .受給者番号.Text = "1234567"
            .Btn_施術.PerformClick()
        End With
        With F施術シート
            Assert.True(.Visible)
            ' The checkbox arrays are 0-based, so day d is index d-1: days 1, 8, 15 and 22 are
            ' indexes 0, 7, 14 and 21.
            For Each day In {1, 8, 15, 22}
                .Ctrl_施術A(day - 1).Checked = True
                ' Day 1 keeps the default place. Later days take list index 2, which is stored and
                ' read back as "自宅".
                If day > 1 Then .Ctrl_前患家名(day - 1).SelectedIndex = 2
            Next
            .Btn_患者.PerformClick()
        End With
        Assert.True(f.Visible)
    End Sub

    Private Shared Function Save(f As 患者シート) As Answerer
        ' The Answerer is made before the click so it catches the save's confirm box. The caller
        ' disposes it and reads what was asked.
        Dim answers As New Answerer()
        f.Btn_保存.PerformClick()
        Return answers
    End Function

    <Fact>
    Public Sub Start_OpensTheDatabasesAndFillsTheListsFromTheMasters()
        Using install As New TestInstall()
            Dim f = Start()
            Try
                Module_ALL.CmdZ.CommandText = "SELECT COUNT(*) FROM [M_郵便番号]"
                ' The postcode master in the separate zip database is empty at start. A search
                ' test fills it through install.ZipFile.
                Assert.Equal(0, CInt(Module_ALL.CmdZ.ExecuteScalar()))
                ' The month label comes from the install's current month, which defaults to
                ' 令和6年10月.
                Assert.Equal(" [ 令和6年10月分 ]", f.lbl_当月度.Text)
                Assert.Equal({"明治", "大正", "昭和", "平成", "令和"}, f.年号.Items.Cast(Of DataRowView).Select(Function(r) CStr(r("年号名"))))
                Assert.Equal({"本人", "家族"}, f.続柄.Items.Cast(Of String))
                ' There are seven insurance kinds, and 後期高齢者 is preselected for a new sheet.
                Assert.Equal(7, f.保険種別.Items.Count)
                Assert.Equal("後期高齢者", f.保険種別.Text)
                Assert.Equal({"", "鍼", "灸", "鍼・灸"}, f.鍼灸施術内容.Items.Cast(Of DataRowView).Select(Function(r) CStr(r("鍼灸施術名"))))
                Assert.Equal({"なし", "乳児", "重度障害者", "母子家庭", "父子家庭"}, f.まる福.Items.Cast(Of DataRowView).Select(Function(r) CStr(r("種別名"))))
                ' The window opens in mode 1 with the input panel locked until the key check is
                ' passed.
                Assert.Equal("1 新規", f.処理区分.Text)
                Assert.False(f.Panel左.Enabled)
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub NewPatient_F12_SavesTheSixTablesAndTheNewMasterRows()
        Using install As New TestInstall()
            Dim f = Start()
            Try
                AfterKeyCheckNew(f)
                Assert.Equal("0001", f.患者ID.Text)
                EnterMassagePatient(f, "山田太郎")
                Using answers = Save(f)
                    ' Only one message appears, the save confirm, so none of the input checks
                    ' objected.
                    Assert.Equal({"保存|データ保存しますが、よろしいですか？"}, answers.Messages)
                End Using
                ' After a new save, the panels lock again and the mode box reopens for the next
                ' job.
                Assert.False(f.Panel左.Enabled)
                Assert.True(f.処理区分.Enabled)

                Dim p = install.Query("SELECT * FROM [E_患者シート]").Rows(0)
                Assert.Equal("0001", p("患者ID"))
                Assert.Equal("山田太郎", p("患者名"))
                ' 79 is the count of full years from 昭和20年5月10日 to the 令和6年10月 working month. The
                ' May birthday is already past.
                Assert.Equal(79L, CLng(p("年齢")))
                ' The massage option is stored as 0, and 往療あり as 1.
                Assert.Equal(0L, CLng(p("施術種別")))
                Assert.Equal(3L, CLng(p("ﾏｯｻｰｼﾞ部位数")))
                Assert.Equal(1L, CLng(p("往療種別")))
                ' まる福 is stored as its list index: なし 0, 乳児 1, 重度障害者 2.
                Assert.Equal(2L, CLng(p("まる福種別")))
                Assert.Equal("81210001", p("（まる福）福祉番号"))
                Dim body = install.Query("SELECT 前体幹, 前右腕, 前左腕, 後腰 FROM [E_患者シート（人体図）]").Rows(0)
                ' The three ticked parts are stored as 1, and the unticked 後腰 as 0.
                Assert.Equal({1L, 1L, 1L, 0L}, body.ItemArray.Select(Function(v) CLng(v)))
                Dim visits = install.Query("SELECT 行, 前患家名, 距離 FROM [E_患者シート（往療）]")
                ' Only row 0 of the visit list was filled, so only one visit row is written.
                Assert.Equal(1, visits.Rows.Count)
                Assert.Equal("自宅", visits.Rows(0)("前患家名"))
                Assert.Equal(5.0, CDbl(visits.Rows(0)("距離")))
                Assert.Equal("腰痛症", install.Scalar("SELECT 傷病名 FROM [E_患者シート（傷病）]"))
                Assert.Equal("39211234", install.Scalar("SELECT 保険者番号 FROM [E_患者シート（保険証）]"))
                Dim days = install.Query("SELECT 施術A1, 施術A2, 施術A8, 施術C8, 前患家名1, 前患家名8, 訪問施術8 FROM [E_患者シート（施術）]").Rows(0)
                ' Day 1 was at the clinic, so 前患家名1 is "施術所" and day 2 stays "0". Day 8 has index
                ' 2, which gives "自宅", and its home-visit flag is 1.
                Assert.Equal({"1", "0", "1", "1", "施術所", "自宅", "1"}, days.ItemArray.Select(Function(v) Convert.ToString(v)))

                ' A save also adds the entered mark, insurer, welfare number and doctor to their
                ' masters, so later searches can find them.
                Assert.Equal("岐A", install.Scalar("SELECT 被保険者証記号名 FROM [M_被保険者証記号]"))
                Assert.Equal("岐阜市", install.Scalar("SELECT 市町村名 FROM [M_保険者番号（後期高齢者）] WHERE 保険者番号='39211234'"))
                Assert.Equal("岐阜市", install.Scalar("SELECT 市町村名 FROM [M_福祉番号] WHERE 福祉番号='81210001'"))
                Assert.Equal("岐阜中央病院", install.Scalar("SELECT 病院名 FROM [M_医師] WHERE 医師名='佐藤一郎'"))
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub NewPatient_EveryVisitRowOfTheListIsSavedAndReadBack()
        Using install As New TestInstall()
            Dim f = Start()
            Try
                AfterKeyCheckNew(f)
                EnterMassagePatient(f, "山田太郎")
                ' the list's last row is its scroll bar's Maximum; row 0 is 自宅
                Dim last = f.VScrollBar.Maximum
                For i = 1 To last
                    M往療明細データ(i).往療ID = ""
                    M往療明細データ(i).前患家名 = "患家" & i
                    M往療明細データ(i).住所 = ""
                    M往療明細データ(i).距離 = "1.0"
                Next
                ' The private scroll handler is called by reflection so the form refreshes its
                ' visible rows from the array, as a real scroll would, before the save reads them.
                f.GetType().GetMethod("VScrollBar_ValueChanged", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f.VScrollBar, Nothing})
                Using answers = Save(f)
                    Assert.Equal({"保存|データ保存しますが、よろしいですか？"}, answers.Messages)
                End Using
                ' All rows from 0 to last are saved, which makes last+1 rows.
                Assert.Equal(CLng(last + 1), CLng(install.Scalar("SELECT COUNT(*) FROM [E_患者シート（往療）]")))
                OpenAfterKeyCheck(f, 1, "1")
                ' Reopening in edit mode reloads the array from the database, so the last row's
                ' name proves that the whole list made the round trip.
                Assert.Equal("患家" & last, M往療明細データ(last).前患家名)
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub NewPatient_Aged70To74OfANationalInsuranceWithoutElderlyRatio_SavesOnYes()
        Using install As New TestInstall()
            Dim f = Start()
            Try
                AfterKeyCheckNew(f)
                EnterMassagePatient(f, "山田太郎")
                ' 昭和27 gives an age of 72 in the working month, which falls in the 70 to 74 band.
                f.年.Text = "27"
                SelectItem(f.保険種別, "国民健保")
                F保険証シート.保険者番号.Text = "210005"
                ' Clearing all three elderly-ratio options is what makes the check raise its 入力確認
                ' warning.
                f.Opt_高齢負担1割.Checked = False
                f.Opt_高齢負担2割.Checked = False
                f.Opt_高齢負担3割.Checked = False
                Using answers = Save(f)
                    ' Two boxes appear: the save confirm, then the warning that the patient counts
                    ' as 前期高齢者. The Answerer's default reply lets the save go on.
                    Assert.Equal({"保存", "入力確認"}, answers.Captions)
                    Assert.Contains("前期高齢者に該当します。", answers.Texts(1))
                End Using
                ' One patient row shows that the warning does not stop the save.
                Assert.Equal(1L, CLng(install.Scalar("SELECT COUNT(*) FROM [E_患者シート]")))
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Save_RefusesAMissingNameMismatchedPartCountsAndABadBirthDate()
        Using install As New TestInstall()
            Dim f = Start()
            Try
                AfterKeyCheckNew(f)
                EnterMassagePatient(f, "")
                Using answers = Save(f)
                    ' Last is used because the refusal comes after any earlier box. The name check
                    ' fires first, while every other field is valid.
                    Assert.Equal("入力エラー|患者シート [患者名] を確認してください。", answers.Messages.Last())
                End Using
                f.患者名.Text = "山田太郎"
                ' Index 4 asks for 4 parts while only three part boxes are ticked.
                f.マッサージ部位数.SelectedIndex = 4
                Using answers = Save(f)
                    Assert.StartsWith("入力エラー|患者シート [マッサージ部位数] と [施術部位チェック数] が", answers.Messages.Last())
                End Using
                f.マッサージ部位数.SelectedIndex = 3
                ' Month 13 makes the birth date invalid, while name and part counts now pass.
                f.月.Text = "13"
                Using answers = Save(f)
                    Assert.Equal("入力エラー|患者シート [生年月日] を確認してください。", answers.Messages.Last())
                End Using
                ' All three refusals wrote nothing and left the panel open, so the user can
                ' correct the input.
                Assert.Equal(0L, CLng(install.Scalar("SELECT COUNT(*) FROM [E_患者シート]")))
                Assert.True(f.Panel左.Enabled)
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    ''' <summary>Saves the massage patient 山田太郎 as 0001 and leaves the sheet waiting for a mode.</summary>
    Private Shared Function StartWithPatient() As 患者シート
        Dim f = Start()
        AfterKeyCheckNew(f)
        EnterMassagePatient(f, "山田太郎")
        ' The answers are not needed, so the Answerer is disposed at once.
        Save(f).Dispose()
        Return f
    End Function

    <Fact>
    Public Sub Edit_LoadsEverySheetAndSavesTheChange()
        Using install As New TestInstall()
            Dim f = StartWithPatient()
            Try
                OpenAfterKeyCheck(f, 1, "1")
                ' The ID entered as "1" comes back padded to four digits.
                Assert.Equal("0001", f.患者ID.Text)
                Assert.Equal("山田太郎", f.患者名.Text)
                Assert.Equal("昭和", f.年号.Text)
                Assert.Equal("3", f.マッサージ部位数.Text)
                Assert.True(f.Chk_前右腕.Checked)
                Assert.True(f.Opt_往療あり.Checked)
                Assert.Equal("自宅", f.往療明細_前患家名0.Text)
                Assert.Equal("重度障害者", f.まる福.Text)
                Assert.Equal("腰痛症", F傷病シート.傷病名.Text)
                Assert.Equal("佐藤一郎", F傷病シート.同意医師名.Text)
                Assert.Equal("39211234", F保険証シート.保険者番号.Text)
                Assert.Equal("81210001", F保険証シート.福祉番号.Text)
                ' Index 7 is day 8, and its place came back as 自宅.
                Assert.True(F施術シート.Ctrl_施術A(7).Checked)
                Assert.Equal("自宅", F施術シート.Ctrl_前患家名(7).Text)

                f.患者名.Text = "山田次郎"
                f.Chk_後腰.Checked = True
                Save(f).Dispose()
                Assert.Equal("山田次郎", install.Scalar("SELECT 患者名 FROM [E_患者シート] WHERE 患者ID='0001'"))
                Assert.Equal(1L, CLng(install.Scalar("SELECT 後腰 FROM [E_患者シート（人体図）]")))
                ' The edit updates the existing treatment row instead of adding a second one.
                Assert.Equal(1L, CLng(install.Scalar("SELECT COUNT(*) FROM [E_患者シート（施術）]")))
                ' In edit mode the ID box stays enabled after a save, ready for the next patient.
                Assert.True(f.患者ID.Enabled)
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Delete_RemovesThePatientFromTheSixTables()
        Using install As New TestInstall()
            Dim f = StartWithPatient()
            Try
                OpenAfterKeyCheck(f, 2, "0001")
                Assert.Equal("山田太郎", f.患者名.Text)
                Assert.True(f.Btn_削除.Enabled)
                Using answers As New Answerer()
                    f.Btn_削除.PerformClick()
                    ' The delete confirm quotes the loaded patient's name.
                    Assert.Equal({"削除|データ削除しますが、よろしいですか？" & vbCrLf & vbCrLf & "患者名：山田太郎"}, answers.Messages)
                End Using
                ' Each of the six patient tables is checked for the deleted patient.
                For Each table In {"E_患者シート", "E_患者シート（人体図）", "E_患者シート（往療）", "E_患者シート（傷病）", "E_患者シート（保険証）", "E_患者シート（施術）"}
                    Assert.Equal(0L, CLng(install.Scalar("SELECT COUNT(*) FROM [" & table & "]")))
                Next
                Assert.True(f.処理区分.Enabled)
                ' After a delete the mode box reopens and the name is cleared.
                Assert.Equal("", f.患者名.Text)
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Copy_SavesTheLoadedPatientUnderTheNextId()
        Using install As New TestInstall()
            Dim f = StartWithPatient()
            Try
                OpenAfterKeyCheck(f, 3, "0001")
                ' Copy mode loads 0001, then gives the sheet the next free ID and switches the
                ' mode to 新規, so the save inserts rather than updates.
                Assert.Equal("0002", f.患者ID.Text)
                Assert.Equal("1 新規", f.処理区分.Text)
                f.患者名.Text = "山田花子"
                Save(f).Dispose()
                Dim rows = install.Query("SELECT 患者ID, 患者名, ﾏｯｻｰｼﾞ部位数 FROM [E_患者シート] ORDER BY 患者ID")
                Assert.Equal({"0001", "0002"}, rows.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("患者ID"))))
                Assert.Equal("山田花子", rows.Rows(1)("患者名"))
                Assert.Equal(3L, CLng(rows.Rows(1)("ﾏｯｻｰｼﾞ部位数")))
                ' The copy also carries the treatment sheet, so two rows are ticked on day 8.
                Assert.Equal(2L, CLng(install.Scalar("SELECT COUNT(*) FROM [E_患者シート（施術）] WHERE 施術A8=1")))
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Open_PatientOfAnotherPractitioner_WarnsAndNoLeavesTheSheetEmpty()
        Using install As New TestInstall()
            Dim f = StartWithPatient()
            Try
                ' Setting 機関ID to 2 makes the stored patient belong to a different practitioner
                ' from the running install.
                install.Sql("UPDATE [E_患者シート] SET 機関ID=2")
                Using answers As New Answerer(DialogResult.No)
                    OpenAfterKeyCheck(f, 1, "1")
                    ' Answering No to this question stops the load, so the sheet stays empty and
                    ' locked.
                    Assert.Equal({"機関ID|この患者データは、他の施術者が管理しています。" & vbCrLf & "患者データの読込を続行しますか？"}, answers.Messages)
                End Using
                Assert.Equal("", f.患者名.Text)
                Assert.False(f.Panel左.Enabled)
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    ''' <summary>印刷 on the patient sheet, not saving first: the new 印刷シート.</summary>
    Private Shared Function OpenPrintSheet(f As 患者シート) As 印刷シート
        ' The No answers the question about saving before printing.
        Using New Answerer(DialogResult.No)
            f.Btn_印刷.PerformClick()
            Pump()
        End Using
        ' The patient sheet hides while the print sheet is open. Single fails if more than one
        ' print sheet is open.
        Assert.False(f.Visible)
        Return Application.OpenForms.OfType(Of 印刷シート).Single()
    End Function

    ''' <summary>Clicks the buttons in turn and returns what the previews were given.</summary>
    Private Shared Function Previews(ParamArray buttons() As Button) As List(Of ReportShot)
        Using answers As New Answerer()
            For Each b In buttons
                b.PerformClick()
            Next
            ' A preview must run without any message box. The reports given to the previews are
            ' collected in click order.
            Assert.Empty(answers.Messages)
            Return answers.Reports
        End Using
    End Function

    <Fact>
    Public Sub PrintSheet_ShowsTheMonthAndEachButtonHandsTheReportItsData()
        Using install As New TestInstall()
            Dim f = StartWithPatient()
            Try
                OpenAfterKeyCheck(f, 1, "1")
                Dim p = OpenPrintSheet(f)
                ' 訪問1 for 3 parts 3650 + 温罨 180, four days: 15320; 1割 1532 rounded up to 1540, all paid by まる福.
                Assert.Equal({"4", "4", "0", "15,320", "一部負担額 (1割)", "1,540", "1,540", "0"},
                             {p.lbl_施術回.Text, p.lbl_訪問1.Text, p.lbl_通所.Text, p.lbl_合計金額.Text, p.lbl_負担割合.Text, p.lbl_一部負担額.Text, p.lbl_まる福負担額.Text, p.lbl_窓口負担額.Text})
                ' The receipt date defaults to the last treatment day, the 22nd.
                Assert.Equal("令和6年10月22日", p.領収年号.Text & p.領収年.Text & "年" & p.領収月.Text & "月" & p.領収日.Text & "日")
                ' These three reports stay disabled for a patient this new. The long-term patient
                ' below enables them.
                Assert.False(p.Btn_状態記入書.Enabled OrElse p.Btn_往療内訳表.Enabled OrElse p.Btn_施術報告書.Enabled)

                ' Day 8 is the one used by the one-day receipt button.
                p.施術日.Text = "8"
                Dim shots = Previews(p.Btn_領収書, p.Btn_領収書なし, p.Btn_領収書1日, p.Btn_データ入力, p.Btn_様式用紙, p.Btn_施術録表面, p.Btn_施術録裏面, p.Btn_レセプト)
                ' The report-type radios are exclusive, and the chosen one turns red.
                p.rbtn_施術.Checked = True
                Assert.False(p.rbtn_標準.Checked)
                Assert.Equal(Color.Red, p.rbtn_施術.ForeColor)
                shots.AddRange(Previews(p.Btn_レセプト))
                p.rbtn_データ.Checked = True
                Assert.False(p.rbtn_施術.Checked)
                shots.AddRange(Previews(p.Btn_レセプト, p.Btn_再同意依頼書, p.Btn_高診依頼書))
                ' Btn_データ入力 yields two reports, front and back, so index 5 is Btn_様式用紙's receipt
                ' and indexes 8 to 10 are the receipt under the three radio settings.
                Assert.Equal({"R領収書.rpt", "R領収書.rpt", "R領収書.rpt", "Rデータ入力用シート.rpt", "Rデータ入力用シート裏面.rpt", "Rレセプト.rpt", "R施術録表面.rpt", "R施術録裏面.rpt",
                              "Rレセプト.rpt", "dRレセプト施術.rpt", "dRレセプト.rpt", "R再同意依頼書.rpt", "R高診依頼書.rpt"}, shots.Select(Function(s) s.FileName))
                Assert.Equal(15320D, shots(0).Tables("tbl領収書").Rows(0)("施術合計額"))
                ' The full receipt passes day 22 and 印刷FLG 0. The no-receipt variant passes 1.
                Assert.Equal({"22", "0"}, {CStr(shots(0).Params("日")), CStr(shots(0).Params("印刷FLG"))})
                Assert.Equal(1, shots(1).Params("印刷FLG"))
                ' The one-day receipt for day 8 totals one day: 3650 + 180 = 3830.
                Assert.Equal(3830D, shots(2).Tables("tbl領収書").Rows(0)("施術合計額"))
                ' The data-entry sheet receives month 11 while the working month is 10.
                Assert.Equal(11, shots(3).Params("月度（月）"))
                Assert.Equal(1, shots(5).Params("施術印字FLG"))
                Assert.Equal("22", shots(7).Tables("tblレセプト施術").Rows(0)("領収日_日"))
                Assert.Equal("39211234", shots(8).Tables("tblレセプト患者").Rows(0)("保険者番号"))
                ' The claim's first treatment fee is 3650 for each of four days, which gives
                ' 14600.
                Assert.Equal(14600D, shots(8).Tables("tblレセプト施術内容").Rows(0)("施術料1金額"))
                Assert.Equal("佐藤一郎", shots(11).Tables("tbl再同意依頼書").Rows(0)("同意医師名"))
                p.Close()
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The patient of EnterMassagePatient in September 2024, first treated in August 2023, treated
    ''' on 16 days, with the treatment report issued this month; its print sheet.
    ''' </summary>
    Private Shared Function OpenPrintSheetOfLongTermPatient(f As 患者シート) As 印刷シート
        AfterKeyCheckNew(f)
        EnterMassagePatient(f, "山田太郎")
        With F傷病シート
            ' Moving the first treatment date to 令和5年8月 makes this a long-term patient.
            .初療年.Text = "5" : .初療月.Text = "8"
            .状態_chk_筋麻痺.Checked = True
        End With
        f.Btn_施術.PerformClick()
        ' Indexes 1 to 13 are days 2 to 14. With days 1, 8, 15 and 22 already ticked, the
        ' treatment days are 1 to 15 and 22, which makes 16.
        For i As Integer = 1 To 13
            F施術シート.Ctrl_施術A(i).Checked = True
        Next
        F施術シート.Btn_報告書.PerformClick()
        With F報告書シート
            .chk_交付.Checked = True
            ' The report is marked as issued on the 22nd of the working month.
            SelectItem(.交付年号, "令和") : .交付年.Text = "6" : .交付月.Text = "9" : .交付日.Text = "22"
            .Btn_患者.PerformClick()
        End With
        Return OpenPrintSheet(f)
    End Function

    <Fact>
    Public Sub PrintSheet_EnablesTheStatusReportVisitListAndTreatmentReportByTheirRules()
        Using install As New TestInstall("202409")
            Dim f = Start()
            Try
                Dim p = OpenPrintSheetOfLongTermPatient(f)
                ' With 16 days, the long history and an issued report, all three buttons become
                ' usable.
                Assert.True(p.Btn_状態記入書.Enabled AndAlso p.Btn_往療内訳表.Enabled AndAlso p.Btn_施術報告書.Enabled)
                Assert.Equal("16", p.lbl_施術回.Text)
                Dim shots = Previews(p.Btn_状態記入書, p.Btn_往療内訳表, p.Btn_施術報告書)
                Assert.Equal({"R状態記入書.rpt", "R往療内訳表.rpt", "R施術報告書.rpt"}, shots.Select(Function(s) s.FileName))
                Assert.Equal(1S, shots(0).Tables("tbl状態記入書").Rows(0)("症状_筋麻痺"))
                Assert.Equal("令和", shots(0).Tables("tbl状態記入書").Rows(0)("頻回年号1"))
                ' The visit list gives one row per treatment day, 16 in all.
                Assert.Equal(16, shots(1).Tables("tbl往療内訳表").Rows.Count)
                Assert.Equal("22", shots(2).Tables("tbl施術報告書").Rows(0)("交付日"))
                p.Close()
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub PrintSheet_PrintAll_PrintsTheRecordsTheClaimAndTheEnabledReports()
        Using install As New TestInstall("202409")
            Dim f = Start()
            Try
                Dim p = OpenPrintSheetOfLongTermPatient(f)
                Using answers As New Answerer()
                    p.Btn_全印刷.PerformClick()
                    ' Printing everything raises five boxes, and the Answerer's default reply lets
                    ' each go on.
                    Assert.Equal(5, answers.Messages.Count)
                End Using
                Dim printed = install.Printed()
                ' The install records each printed report. The claim prints in its old layout
                ' here, and the treatment report is not printed.
                Assert.Equal({"R施術録表面.rpt", "R施術録裏面.rpt", "Rレセプト旧様式.rpt", "R往療内訳表.rpt", "R状態記入書.rpt"},
                             printed.Select(Function(x) Path.GetFileName(x.Attribute("FileName").Value.Replace("\", "/"))))
                ' printed(2) is the claim. Its patient table is read from the recorded report
                ' data.
                Dim patient = printed(2).Elements("Table").Single(Function(t) t.Attribute("Name").Value = "tblレセプト患者").Element("Row")
                Assert.Equal("山田太郎", patient.Elements("Field").Single(Function(x) x.Attribute("Name").Value = "患者名").Value)
                p.Close()
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub PrintSheet_Collect_WritesTheDailyLedger()
        Using install As New TestInstall()
            Dim f = StartWithPatient()
            Try
                OpenAfterKeyCheck(f, 1, "1")
                Dim p = OpenPrintSheet(f)
                Using New Answerer()
                    p.Btn_月間徴収.PerformClick()
                    p.施術日.Text = "8"
                    ' The monthly collection runs first, then the one-day collection for day 8.
                    ' The monthly button is then disabled.
                    p.Btn_1日徴収.PerformClick()
                End Using
                Assert.False(p.Btn_月間徴収.Enabled)
                Dim rows = install.Query("SELECT 日付, IndexNo, 患者ID, 保険種別名, 保険金額, 合計金額, 備考 FROM [E_日計表] ORDER BY IndexNo")
                ' Both ledger rows are dated on receipt day 22. The first holds the month's 1540
                ' and the second holds day 8's share, 380.
                Assert.Equal({"22|1|0001|後期|1540|0|ﾏｯｻｰｼﾞ(重)", "22|2|0001|後期|380|0|ﾏｯｻｰｼﾞ(重)"},
                             rows.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray.Select(Function(v) Convert.ToString(v)))))
                p.Close()
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub PrintSheet_RefusesAMissingReceiptDateOrTreatmentDay()
        Using install As New TestInstall()
            Dim f = StartWithPatient()
            Try
                OpenAfterKeyCheck(f, 1, "1")
                Dim p = OpenPrintSheet(f)
                Using answers As New Answerer()
                    ' A zero receipt date and a day 32 are both refused as bad receipt dates.
                    p.領収年.Text = "0" : p.領収月.Text = "0" : p.領収日.Text = "0"
                    p.Btn_領収書.PerformClick()
                    p.領収日.Text = "32"
                    p.Btn_月間徴収.PerformClick()
                    p.領収年.Text = "6" : p.領収月.Text = "10" : p.領収日.Text = "22"
                    ' With a valid date, the first one-day receipt is refused over its treatment
                    ' day as it stands.
                    p.Btn_領収書1日.PerformClick()
                    ' Day 9 is not a treatment day, so there is no receipt data for it.
                    p.施術日.Text = "9"
                    p.Btn_領収書1日.PerformClick()
                    Assert.Equal({"入力エラー|[領収日]を確認してください。", "入力エラー|[領収日]を確認してください。",
                                  "入力エラー|[施術日]を確認してください。", "入力エラー|[施術日]に該当する領収書データはありません。"}, answers.Messages)
                    ' No report is produced for any of the four refused clicks.
                    Assert.Empty(answers.Reports)
                End Using
                p.Close()
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub NewPatient_SearchDialogsFillTheDoctorInsurerWelfareNumberAndPostcode()
        Using install As New TestInstall()
            install.Sql("INSERT INTO [M_医師] VALUES('001','鈴木花子','ｽｽﾞｷﾊﾅｺ','岐阜大学病院','岐阜市柳戸','')")
            install.Sql("INSERT INTO [M_保険者番号（後期高齢者）] VALUES('39210001','岐阜県後期高齢者医療広域連合','岐阜市','岐阜市薮田')")
            install.Sql("INSERT INTO [M_福祉番号] VALUES('81211111','大垣市')")
            ' Postcodes live in the separate zip database, so this row goes through its own file.
            TestInstall.Execute(install.ZipFile, "INSERT INTO [M_郵便番号] VALUES('500-8570','岐阜県岐阜市司町','ｷﾞﾌｹﾝｷﾞﾌｼﾂｶｻﾏﾁ')")
            Dim f = Start()
            Try
                AfterKeyCheckNew(f)
                f.患者名.Text = "山田太郎"
                SelectItem(f.まる福, "乳児")
                f.Btn_傷病.PerformClick()
                Using answers As New Answerer()
                    ' The queued picks are taken in order by the search dialogs that open: doctor,
                    ' insurer, welfare number, then postcode.
                    answers.Picks.Enqueue("鈴木花子")
                    F傷病シート.Btn_同意検索.PerformClick()
                    F傷病シート.Btn_保険証.PerformClick()
                    For Each pick In {"39210001", "81211111", "500-8570"}
                        answers.Picks.Enqueue(pick)
                    Next
                    With F保険証シート
                        .Btn_保険者番号検索.PerformClick()
                        ' Raising Validated runs the box's after-edit handler, as when focus
                        ' leaves the box after the search fills it.
                        Raise(.保険者番号, "OnValidated", EventArgs.Empty)
                        .Btn_まる福検索.PerformClick()
                        Raise(.福祉番号, "OnValidated", EventArgs.Empty)
                        .Btn_郵便番号.PerformClick()
                    End With
                    ' An empty queue shows that each dialog opened once and took its pick.
                    Assert.Empty(answers.Picks)
                End Using
                Assert.Equal({"鈴木花子", "岐阜大学病院", "岐阜市柳戸"}, {F傷病シート.同意医師名.Text, F傷病シート.同意病院名.Text, F傷病シート.同意住所.Text})
                With F保険証シート
                    Assert.Equal({"39210001", "岐阜県後期高齢者医療広域連合", "岐阜市", "岐阜市薮田"}, {.保険者番号.Text, .保険者名.Text, .後高_市町村名.Text, .所在地.Text})
                    Assert.Equal({"81211111", "大垣市"}, {.福祉番号.Text, .市町村名.Text})
                    Assert.Equal({"500-8570", "岐阜県岐阜市司町"}, {.郵便番号.Text, .住所.Text})
                End With
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SearchDialogs_TakeAMinusOrAnAsteriskAsPlainText()
        Using install As New TestInstall()
            install.Sql("INSERT INTO [M_医師] VALUES('001','鈴木花子','ｽｽﾞｷﾊﾅｺ','岐阜大学病院','岐阜市柳戸','')")
            install.Sql("INSERT INTO [M_保険者番号（後期高齢者）] VALUES('39210001','岐阜県後期高齢者医療広域連合','岐阜市','岐阜市薮田')")
            install.Sql("INSERT INTO [M_福祉番号] VALUES('81211111','大垣市')")
            Dim f = Start()
            Try
                ' The helper types the text, puts focus on that box, presses Enter on the dialog
                ' and returns the grid's row count.
                Dim search = Function(d As Form, box As TextBox, text As String)
                                 box.Text = text
                                 d.ActiveControl = box
                                 KeyDown(d, Keys.Enter)
                                 Return CType(Member(d, "DataGridView"), DataGridView).RowCount
                             End Function
                Using d = Shown(New M同意医師Dialog())
                    ' A "-" matches nothing, an empty search lists every row, and a part of the
                    ' name finds the row.
                    Assert.Equal({0, 1, 1}, {search(d, d.Sch_医師ID, "-"), search(d, d.Sch_医師ID, ""), search(d, d.Sch_医師名, "鈴木")})
                    ' The asterisk is matched as a literal character, so "鈴木*子" finds no row even
                    ' though 鈴木花子 exists.
                    Assert.Equal(0, search(d, d.Sch_医師名, "鈴木*子"))
                End Using
                Using d = Shown(New M保険者番号後高Dialog())
                    Assert.Equal({0, 1}, {search(d, d.Sch_市町村名, "岐*市"), search(d, d.Sch_市町村名, "岐阜")})
                End Using
                Using d = Shown(New M福祉番号Dialog())
                    Assert.Equal({0, 1}, {search(d, d.Sch_市町村名, "大*市"), search(d, d.Sch_市町村名, "大垣")})
                End Using
                Using d = Shown(New M患者Dialog())
                    Assert.Equal(0, search(d, d.Sch_患者ID, "-"))
                End Using
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Search_F1_OpensThePatientDialogAndLoadsThePickedPatient()
        Using install As New TestInstall()
            Dim f = StartWithPatient()
            Try
                ' With no ID given, the patient is picked through the search dialog.
                OpenAfterKeyCheck(f, 1, "")
                Using answers As New Answerer()
                    answers.Picks.Enqueue("山田太郎")
                    f.Btn_検索.PerformClick()
                    Assert.Empty(answers.Picks)
                End Using
                Assert.Equal("0001", f.患者ID.Text)
                Assert.Equal("腰痛症", F傷病シート.傷病名.Text)
                ' Loading through the search opens the panels, as loading by ID does.
                Assert.True(f.Panel左.Enabled)
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub VisitRows_TheSameHomeTwice_IsRefused()
        Using install As New TestInstall()
            Dim f = Start()
            Try
                AfterKeyCheckNew(f)
                f.Opt_往療あり.Checked = True
                f.施術所_距離.Text = "1.0"
                f.往療明細_前患家名0.Text = "自宅" : f.往療明細_距離0.Text = "5.0"
                f.往療明細_前患家名1.Text = "長男宅" : f.往療明細_距離1.Text = "3.0"
                ' Row 2 repeats row 0's home, so the move to the next sheet is refused.
                f.往療明細_前患家名2.Text = "自宅" : f.往療明細_距離2.Text = "5.0"
                Using answers As New Answerer()
                    f.Btn_傷病.PerformClick()
                    ' The message counts rows from 1, so rows 0 and 2 are shown as 1 and 3.
                    Assert.Equal({"入力エラー|往療明細 [前患家名]が重複しています。確認して下さい。" & vbCrLf & " 前患家名:自宅 (1行目、3行目)"}, answers.Messages)
                End Using
                Assert.False(F傷病シート.Visible)
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub PatientName_OverItsTwentyBytes_IsCutToWholeCharacters()
        Using install As New TestInstall()
            Dim f = Start()
            Try
                AfterKeyCheckNew(f)
                f.患者名.Text = "A山田花子山田花子山田"              ' 21 bytes; byte 20 is the lead byte of the last 田
                ' The 21st byte would split the last 田, so the whole character is dropped. The
                ' result is 19 bytes.
                Assert.Equal("A山田花子山田花子山", f.患者名.Text)
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ClinicDistance_OnlyAPeriod_LeavesTheBoxWithoutAnError()
        Using install As New TestInstall()
            Dim f = Start()
            Try
                AfterKeyCheckNew(f)
                f.Opt_往療あり.Checked = True
                f.施術所_距離.Text = "."
                Raise(f.施術所_距離, "OnValidating", New System.ComponentModel.CancelEventArgs())     ' focus leaves the box
                ' Validating then Validated follow the order WinForms uses when focus leaves. The
                ' lone period is neither corrected nor refused.
                Raise(f.施術所_距離, "OnValidated", EventArgs.Empty)
                Assert.Equal(".", f.施術所_距離.Text)
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub DiseaseName_PickedAfterANameEndingInAListingMark_IsJoinedToIt()
        Using install As New TestInstall()
            ' Both disease names end in a listing mark, 、 or ・.
            install.Sql("INSERT INTO [M_傷病] (傷病ID, 傷病名, 鍼灸FLG) VALUES (10,'腰痛症、',0), (11,'坐骨神経痛・',0)")
            Dim f = Start()
            Try
                AfterKeyCheckNew(f)
                f.Btn_傷病.PerformClick()
                Dim name = F傷病シート.傷病名
                For Each pick In {"腰痛症、", "坐骨神経痛・"}
                    SelectItem(name, pick)
                    ' SelectionChangeCommitted fires only on a user pick, not on setting
                    ' SelectedIndex in code, so it is raised by reflection.
                    GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(name, {EventArgs.Empty})
                Next
                ' The pick after a name ending in a listing mark is appended to it instead of
                ' replacing it.
                Assert.Equal("腰痛症、坐骨神経痛・", name.Text)
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TreatmentSheet_ReturnBoxesResetReportAndPrintButtons()
        Using install As New TestInstall()
            Dim f = Start()
            Try
                AfterKeyCheckNew(f)
                EnterMassagePatient(f, "山田太郎")
                f.Btn_施術.PerformClick()
                With F施術シート
                    ' 返戻会 is disabled until another month is chosen.
                    Assert.False(.Chk_返戻会.Enabled)
                    .集計月度.SelectedIndex = 1
                    .Chk_返戻会.Checked = True
                    Assert.Equal(Color.Red, .Chk_返戻会.ForeColor)
                    .Chk_返戻保.Checked = True
                    ' The two return boxes exclude each other, so ticking 返戻保 clears 返戻会.
                    Assert.False(.Chk_返戻会.Checked)
                    .集計月度.SelectedIndex = 0
                    ' Going back to month index 0 clears and disables the return boxes.
                    Assert.False(.Chk_返戻保.Checked OrElse .Chk_返戻保.Enabled)

                    Assert.Equal("4", .lbl_施術日数.Text)
                    ' The Yes answers the reset confirm, which clears every day and sets the count
                    ' to 0.
                    Using New Answerer(DialogResult.Yes)
                        .Btn_リセット.PerformClick()
                    End Using
                    Assert.False(.Ctrl_施術A.Any(Function(c) c.Checked))
                    Assert.Equal("0", .lbl_施術日数.Text)

                    .Btn_報告書.PerformClick()
                    Assert.True(F報告書シート.Visible)
                    Assert.False(.Visible)
                End With
                F報告書シート.Btn_施術.PerformClick()
                Using New Answerer(DialogResult.No)
                    ' The print sheet can also be opened from the treatment sheet. The No skips
                    ' the save first.
                    F施術シート.Btn_印刷.PerformClick()
                End Using
                Assert.Equal("山田太郎", Application.OpenForms.OfType(Of 印刷シート).Single().lbl_患者名.Text)
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Sheets_ClosingOne_GoesBackToThePatientSheetAndItOpensAgain()
        Using install As New TestInstall()
            Dim f = StartWithPatient()
            Try
                OpenAfterKeyCheck(f, 1, "1")
                f.Btn_傷病.PerformClick()
                F傷病シート.Close()
                Pump()
                ' Closing a sheet only hides it, so the shared instance can be shown again.
                Assert.False(F傷病シート.IsDisposed OrElse F傷病シート.Visible)
                Assert.True(f.Visible)
                f.Btn_傷病.PerformClick()
                Assert.True(F傷病シート.Visible)
                F傷病シート.Btn_患者.PerformClick()

                ' The print sheet closes for good, writing its receipt day back for データ保存.
                Dim p = OpenPrintSheet(f)
                p.領収日.Text = "25"
                p.Btn_保険証.PerformClick()
                ' The print sheet is disposed when it closes, unlike the other sheets.
                Assert.True(p.IsDisposed)
                Assert.True(F保険証シート.Visible)
                ' The receipt day typed on the print sheet is written back to K領収書日 when the sheet
                ' closes.
                Assert.Equal("25", K領収書日)
                F保険証シート.Close()
                Pump()
                Assert.True(f.Visible)
                Assert.False(F保険証シート.IsDisposed)
            Finally
                Finish(f)
            End Try
        End Using
    End Sub

End Class
