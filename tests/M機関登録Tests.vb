Imports Xunit
Imports M_機関登録

''' <summary>019_M M_機関登録: a practitioner edited, deleted and made new (the new one behind the USB key).</summary>
Public Class M機関登録Tests
    Private Shared Function OpenForm() As M機関登録
        ' Closing the main form closes the staff sheet for good; each run of the program has its own.
        Module_機関登録.F施術者シート = New 従事施術者Dialog()
        ' Shown shows the form and pumps its posted messages. The staff sheet is replaced first,
        ' so every test gets one that has not been closed.
        Return Shown(New M機関登録())
    End Function

    ''' <summary>Chooses 処理区分 (0 新規, 1 修正, 2 削除) with Enter, then, but for 新規, the ID with Enter.</summary>
    Private Shared Sub Choose(f As M機関登録, mode As Integer, Optional id As String = Nothing)
        ' The mode takes effect only on Enter. 新規 gets no ID typed, because the form fills it in
        ' (1 for an empty table).
        f.処理区分.SelectedIndex = mode
        KeyDown(f.処理区分, Keys.Enter)
        If id IsNot Nothing Then
            f.機関ID.Text = id
            KeyDown(f.機関ID, Keys.Enter)
        End If
    End Sub

    <Fact>
    Public Sub Edit_LoadsAndSavesThePractitioner_WithPostalLookupAndStaffSheet()
        Using install As New TestInstall()
            ' The postal row goes into the database at install.ZipFile, which is kept apart from
            ' the one install.Sql writes.
            TestInstall.Execute(install.ZipFile, "INSERT INTO [M_郵便番号] VALUES(?,?,?)", "500-8570", "岐阜県岐阜市薮田南", "")
            install.Sql("UPDATE [M_機関] SET 施術者名=? WHERE 機関ID=1", "見本花子")
            Dim f = OpenForm()
            Try
                Choose(f, 1, "1")
                Assert.Equal("見本花子", f.施術者名.Text)
                Assert.True(f.Panel.Enabled)

                f.施術者名.Text = "見本太郎"
                f.郵便番号.Text = "500-8570"
                ' Setting Text moves no focus, so Validated is raised by hand to make the form
                ' look up the address.
                Raise(f.郵便番号, "OnValidated", EventArgs.Empty)
                Assert.Equal("岐阜県岐阜市薮田南", f.所在地.Text)
                ' Index 12 is stored as 13 in 県外_機関県番号1. The untouched second prefecture is stored
                ' as 00.
                f.県外番号1.SelectedIndex = 12
                f.県外機関コード1.Text = "1234567"
                f.金融機関名.Text = "十六"

                ' The staff sheet, opened twice: it was shown and hidden once at the start already.
                Dim sheet = Module_機関登録.F施術者シート
                ' Each opening records whether the sheet and its first name box could be typed
                ' into.
                Dim usable As New List(Of Boolean)
                ' The timer fills the first staff row and presses Escape while the sheet is
                ' visible, so each click returns once the sheet is hidden again. The second
                ' opening must still be usable.
                Using fill As New System.Windows.Forms.Timer() With {.Interval = 100}
                    AddHandler fill.Tick, Sub()
                                              If sheet.Visible Then
                                                  usable.Add(sheet.Enabled AndAlso sheet.施術者名1.Enabled)
                                                  sheet.施術者名1.Text = "見本一郎"
                                                  sheet.略称1.Text = "一郎"
                                                  KeyDown(sheet, Keys.Escape)
                                              End If
                                          End Sub
                    fill.Start()
                    f.Btn_従事施術者.PerformClick()
                    f.Btn_従事施術者.PerformClick()
                End Using
                Assert.Equal({True, True}, usable)
                ' The button's caption counts the staff entered: one after the sheet is filled.
                Assert.Equal("従事する施術者 （１人）", f.Btn_従事施術者.Text)

                ' A single Yes is enough, because this form shows only the 保存 question and no
                ' completion box.
                Using answers As New Answerer(DialogResult.Yes)
                    f.Btn_F12.PerformClick()
                    Assert.Equal({"保存"}, answers.Captions)
                End Using
                ' After saving, the ID box is enabled again for the next choice.
                Assert.True(f.機関ID.Enabled)

                Dim row = install.Query("SELECT * FROM [M_機関] WHERE 機関ID=1").Rows(0)
                Assert.Equal("見本太郎", row("施術者名"))
                Assert.Equal("500-8570", row("郵便番号"))
                Assert.Equal("岐阜県岐阜市薮田南", row("所在地"))
                Assert.Equal("13", row("県外_機関県番号1"))
                Assert.Equal("1234567", row("県外_機関ｺｰﾄﾞ1"))
                Assert.Equal("00", row("県外_機関県番号2"))
                Assert.Equal("十六", row("金融機関名"))
                Dim staff = install.Query("SELECT * FROM [M_機関（従事施術者）] WHERE 機関ID=1").Rows
                Assert.Equal(1, staff.Count)
                Assert.Equal(2, CInt(staff(0)("IndexNo")))
                Assert.Equal("見本一郎", staff(0)("施術者名"))
                Assert.Equal("一郎", staff(0)("略称名"))
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub F12_RefusesAMissingNameAndTheOwnPrefecture()
        Using install As New TestInstall()
            install.Sql("UPDATE [M_機関] SET 施術者名=? WHERE 機関ID=1", "見本花子")
            Dim f = OpenForm()
            Try
                Choose(f, 1, "1")
                f.施術者名.Text = ""
                ' The first box is the save question, answered Yes. The refusal is the second,
                ' answered OK, hence Texts(1).
                Using answers As New Answerer(DialogResult.Yes, DialogResult.OK)
                    f.Btn_F12.PerformClick()
                    Assert.Equal("[施術者名]を確認してください。", answers.Texts(1))
                End Using
                f.施術者名.Text = "見本太郎"
                f.県外番号1.SelectedIndex = 20    ' 21:岐阜県, M_管理.県番号
                Using answers As New Answerer(DialogResult.Yes, DialogResult.OK)
                    f.Btn_F12.PerformClick()
                    Assert.Contains("自県は指定できません", answers.Texts(1))
                End Using
                ' After both refusals the stored name is still the one set before the form opened.
                Assert.Equal("見本花子", install.Scalar("SELECT 施術者名 FROM [M_機関] WHERE 機関ID=1"))
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Delete_RemovesThePractitionerAndItsStaff()
        Using install As New TestInstall()
            ' A second practitioner with one staff row is the one to delete. ID 1 from the install
            ' stays.
            install.Sql("INSERT INTO [M_機関] (機関ID, 施術者名) VALUES (2, ?)", "削除 太郎")
            install.Sql("INSERT INTO [M_機関（従事施術者）] VALUES (2, 1, ?, ?)", "削除 次郎", "次郎")
            Dim f = OpenForm()
            Try
                Choose(f, 2, "2")
                Assert.Equal("削除 太郎", f.施術者名.Text)
                Using answers As New Answerer(DialogResult.Yes)
                    ' F11 deletes after a single Yes to the 削除 question.
                    f.Btn_F11.PerformClick()
                    Assert.Equal({"削除"}, answers.Captions)
                End Using
                Assert.Equal(0L, CLng(install.Scalar("SELECT COUNT(*) FROM [M_機関] WHERE 機関ID=2")))
                ' The staff rows of ID 2 go together with the practitioner.
                Assert.Equal(0L, CLng(install.Scalar("SELECT COUNT(*) FROM [M_機関（従事施術者）] WHERE 機関ID=2")))
                Assert.Equal(1L, CLng(install.Scalar("SELECT COUNT(*) FROM [M_機関]")))
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub New_WithPractitionersAlready_AsksTheUsbKey_WhichRefuses()
        Using install As New TestInstall()
            Dim f = OpenForm()
            Try
                ' There are no replies, so any box would get Yes or OK by fallback. The only box
                ' shown is the USB key error, because M_機関 already holds ID 1.
                Using answers As New Answerer()
                    Choose(f, 0)
                    Assert.Equal({"USBキー認証エラー"}, answers.Captions)
                End Using
                ' After the refusal no ID is filled in and the edit panel stays disabled.
                Assert.Equal("", f.機関ID.Text)
                Assert.False(f.Panel.Enabled)
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    ''' <summary>Behind the key: the first practitioner of an empty M_機関 is made without it.</summary>
    <Fact>
    Public Sub New_FirstPractitioner_IsSavedWithTheDefaults()
        Using install As New TestInstall()
            ' With M_機関 emptied, 新規 proceeds without the key and proposes ID 1.
            install.Sql("DELETE FROM [M_機関]")
            Dim f = OpenForm()
            Try
                Choose(f, 0)
                Assert.Equal("1", f.機関ID.Text)
                Assert.True(f.Panel.Enabled)
                f.施術者名.Text = "新規 太郎"
                Using answers As New Answerer(DialogResult.Yes)
                    f.Btn_F12.PerformClick()
                End Using
                ' After saving, the form returns to choosing a mode.
                Assert.True(f.処理区分.Enabled)
                Dim row = install.Query("SELECT * FROM [M_機関] WHERE 機関ID=1").Rows(0)
                Assert.Equal("新規 太郎", row("施術者名"))
                ' These defaults are stored although the test typed only the name.
                Assert.Equal("0153", row("代理人金融機関ｺｰﾄﾞ"))
                Assert.Equal(1, CInt(row("委任人FLG")))
            Finally
                f.Close()
            End Try
        End Using
    End Sub
End Class
