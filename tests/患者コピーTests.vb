Imports System.IO
Imports Xunit
Imports Z_患者コピー

''' <summary>021_Z Z_患者コピー: a patient of the open month copied into another month's file.</summary>
Public Class 患者コピーTests
    ''' <summary>
    ''' 202410 with patient 0001 (born 昭和20/1/2, card, diagnosis, a visit line); 202411 whose ID 0001
    ''' is taken; empty month folders 202401-202506 around them.
    ''' </summary>
    Private Shared Function MakeInstall() As TestInstall
        Dim install As New TestInstall()
        ' Eighteen empty folders, 2024/01 to 2025/06, so months beyond six either side of October
        ' exist and the list must leave them out.
        For m = 0 To 17
            Directory.CreateDirectory(Path.Combine(install.Root, "Data", New Date(2024, 1, 1).AddMonths(m).ToString("yyyyMM")))
        Next
        ' 0001 is born 昭和20/1/2, that is 1945, so 79 by November 2024; code 2 and 種別 1 show as
        ' 国民健保 and 鍼灸, and 材料代 500 is to be reset in the copy.
        install.Sql("INSERT INTO [E_患者シート] (患者ID,患者名,ﾌﾘｶﾞﾅ,施術種別,保険種別ｺｰﾄﾞ,生年月日（年号）,生年月日（年）,生年月日（月）,生年月日（日）,機関ID,[領収書（材料代）],集計月度,ﾃﾞｰﾀ登録日) " &
                    "VALUES ('0001','山田太郎','ﾔﾏﾀﾞﾀﾛｳ',1,2,3,20,1,2,1,500,'2024-10-01 00:00:00','2024-09-15 10:00:00')")
        install.Sql("INSERT INTO [E_患者シート（保険証）] (患者ID,保険者番号,住所) VALUES ('0001','210013','岐阜市1-1')")
        install.Sql("INSERT INTO [E_患者シート（傷病）] (患者ID,傷病名,施術経過所見,加療期間許可FLG,初療年月日) VALUES ('0001','腰痛症','良好',1,'2020-01-15 00:00:00')")
        install.Sql("INSERT INTO [E_患者シート（往療）] (患者ID,行,前患家名,距離) VALUES ('0001',1,'自宅',2.5)")
        ' November already has a different patient under 0001, so the copy cannot keep its ID.
        TestInstall.Execute(install.AddMonth("202411"), "INSERT INTO [E_患者シート] (患者ID,患者名,集計月度,ﾃﾞｰﾀ登録日) VALUES ('0001','別人','2024-11-01 00:00:00','2024-11-01 00:00:00')")
        Return install
    End Function

    Private Shared Function OpenForm() As 患者コピー
        ' The default instance, shared by every test, so each test closes it in Finally.
        Return Shown(Z_患者コピー.My.MyProject.Forms.患者コピー)
    End Function

    <Fact>
    Public Sub Start_ListsSixMonthsEitherSide_NewestFirst_TheOpenMonthSelected()
        Using install = MakeInstall()
            Dim f = OpenForm()
            Try
                Dim items = CType(f.Cmb_月度.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("ID"))).ToArray()
                ' Thirteen months from 2025/04 down to 2024/04, six either side of the open month
                ' 2024/10, as yyyy/MM/dd values.
                Assert.Equal(Enumerable.Range(0, 13).Select(Function(i) New Date(2025, 4, 1).AddMonths(-i).ToString("yyyy/MM/dd")).ToArray(), items)
                ' The combo's text is the prompt rather than a month.
                Assert.Equal("※月度を選択※", f.Cmb_月度.Text)
                Assert.Contains("令和6年 11月度", CType(f.Cmb_月度.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("月度"))))
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Copy_ToAMonthWhereTheIdIsTaken_TakesTheNextId_AndResetsTheMonthFields()
        Using install = MakeInstall()
            Dim f = OpenForm()
            Try
                ' Typing 1 and Return pads it to 0001 and loads the patient's labels.
                f.患者ID.Text = "1"
                KeyDown(f.患者ID, Keys.Return)
                Assert.Equal({"0001", "山田太郎", "国民健保", "鍼灸"}, {f.患者ID.Text, f.lbl_患者名.Text, f.lbl_保険種別.Text, f.lbl_施術種別.Text})
                f.Cmb_月度.SelectedValue = "2024/11/01"
                ' Three dialogs in turn: the copy confirmation, the ID question and the closing
                ' notice.
                Using answers As New Answerer(DialogResult.Yes, DialogResult.Yes, DialogResult.OK)
                    f.Btn_患者コピー.PerformClick()
                    Assert.Equal({"患者コピー", "患者ID番号", "患者コピー"}, answers.Captions)
                    ' 0001 is taken in November, so the next free ID, 0002, is used and reported.
                    Assert.Contains("【患者IDは 0002 です】", answers.Texts.Last())
                End Using
            Finally
                f.Close()
            End Try
            Dim file As String = install.MonthFile("202411")
            Dim p = TestInstall.QueryFile(file, "SELECT 患者名,年齢,集計月度,[領収書（材料代）],機関ID FROM [E_患者シート] WHERE 患者ID='0002'").Rows(0)
            ' Name and 機関ID are kept, age is computed for November as 79, 集計月度 becomes the target
            ' month and 材料代 is reset to 0.
            Assert.Equal({"山田太郎", "79", "2024/11/01", "0", "1"}, {CStr(p(0)), CStr(p(1)), CDate(p(2)).ToString("yyyy/MM/dd"), CStr(p(3)), CStr(p(4))})
            Dim d = TestInstall.QueryFile(file, "SELECT 傷病名,施術経過所見,加療期間許可FLG,初療年月日 FROM [E_患者シート（傷病）] WHERE 患者ID='0002'").Rows(0)
            ' The diagnosis and first treatment date are kept while the finding and the permission
            ' flag are cleared.
            Assert.Equal({"腰痛症", "", "0", "2020/01/15"}, {CStr(d(0)), CStr(d(1)), CStr(d(2)), CDate(d(3)).ToString("yyyy/MM/dd")})
            Assert.Equal("岐阜市1-1", TestInstall.QueryFile(file, "SELECT 住所 FROM [E_患者シート（保険証）] WHERE 患者ID='0002'").Rows(0)(0))
            Assert.Equal("自宅", TestInstall.QueryFile(file, "SELECT 前患家名 FROM [E_患者シート（往療）] WHERE 患者ID='0002'").Rows(0)(0))
            ' The patient already holding 0001 in November is untouched.
            Assert.Equal("別人", TestInstall.QueryFile(file, "SELECT 患者名 FROM [E_患者シート] WHERE 患者ID='0001'").Rows(0)(0))
        End Using
    End Sub

    <Fact>
    Public Sub Copy_ThatFailsPartway_LeavesNothingOfThePatientInTheTarget()
        Using install = MakeInstall()
            ' the open month's card table has a column that the target's lacks, so its insert fails after the sheet's
            install.Sql("ALTER TABLE [E_患者シート（保険証）] ADD COLUMN 備考 VARCHAR(50)")
            Dim f = OpenForm()
            Try
                f.患者ID.Text = "1"
                KeyDown(f.患者ID, Keys.Return)
                f.Cmb_月度.SelectedValue = "2024/11/01"
                Using answers As New Answerer(DialogResult.Yes, DialogResult.Yes, DialogResult.OK)
                    f.Btn_患者コピー.PerformClick()
                    Assert.StartsWith("エラーが発生しました。保存処理を中断します。", answers.Texts.Last())
                End Using
            Finally
                f.Close()
            End Try
            ' Though the sheet's insert ran before the failing card insert, no 0002 row remains,
            ' so the whole copy is undone.
            Assert.Equal(0, TestInstall.QueryFile(install.MonthFile("202411"), "SELECT * FROM [E_患者シート] WHERE 患者ID='0002'").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Copy_WithoutAPatient_OrIntoTheOpenMonth_OrWithoutAMonth_IsRefused()
        For Each openMonth In {"2024-10-01", "2023-12-01"}     ' the second has no folder: nothing is preselected
            Using install = MakeInstall()
                ' Changing M_管理.月度 moves the open month; 2023/12 lies outside the folders made
                ' above.
                install.Sql("UPDATE [M_管理] SET 月度=?", openMonth & " 00:00:00")
                Dim f = OpenForm()
                Try
                    ' Answered Yes then OK, a click without a patient ends in the message asking
                    ' for the source patient.
                    If openMonth = "2024-10-01" Then
                        Using answers As New Answerer(DialogResult.Yes, DialogResult.OK)
                            f.Btn_患者コピー.PerformClick()
                            Assert.Equal("コピー元の患者を選択して下さい", answers.Texts.Last())
                        End Using
                    End If
                    f.患者ID.Text = "0001"
                    KeyDown(f.患者ID, Keys.Return)
                    ' With the open month's folder present the combo shows its prompt; without it
                    ' the text is empty.
                    Assert.Equal(If(openMonth = "2024-10-01", "※月度を選択※", ""), f.Cmb_月度.Text)
                    Using answers As New Answerer(DialogResult.Yes, DialogResult.OK)
                        ' Either way no target month is chosen, so the copy is refused.
                        f.Btn_患者コピー.PerformClick()
                        Assert.Equal("コピー先の月度を選択して下さい", answers.Texts.Last())
                    End Using
                Finally
                    f.Close()
                End Try
            End Using
        Next
    End Sub

    <Fact>
    Public Sub F1_ChoosesThePatientInTheSearchDialog_AndTheFormIsUsableAfter()
        Using install = MakeInstall()
            Dim f = OpenForm()
            Try
                ' The timer ticks while the search dialog is up, since PerformClick does not
                ' return until the dialog is gone.
                Dim pick As New System.Windows.Forms.Timer() With {.Interval = 100}
                AddHandler pick.Tick, Sub()
                                          Dim dlg = Application.OpenForms.OfType(Of M患者Dialog)().FirstOrDefault(Function(d) d.Visible)
                                          ' Waits until the dialog is visible and its grid has
                                          ' rows.
                                          If dlg Is Nothing OrElse dlg.DataGridView.RowCount = 0 Then Exit Sub
                                          ' Stopped first so Enter is sent just once.
                                          pick.Stop()
                                          ' Enter on the grid takes the current row, the only
                                          ' patient 0001.
                                          KeyDown(dlg.DataGridView, Keys.Enter)
                                      End Sub
                pick.Start()
                f.Btn_検索.PerformClick()
                pick.Dispose()
                Assert.Equal({"0001", "山田太郎"}, {f.患者ID.Text, f.lbl_患者名.Text})
                Assert.True(f.Enabled)       ' usable again after the dialog hides itself
            Finally
                f.Close()
            End Try
        End Using
    End Sub
End Class
