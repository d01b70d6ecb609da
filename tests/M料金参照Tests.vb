Imports Xunit
Imports M_料金参照

''' <summary>018_M M_料金参照: the fee tables of both rate sets, the issuance fee and the rounding.</summary>
Public Class M料金参照Tests
    Private Shared Function OpenForm() As M料金参照
        ' Shown shows the new form and pumps its posted messages before the test reads any field.
        Return Shown(New M料金参照())
    End Function

    <Fact>
    Public Sub Shown_ShowsBothRateSets_TheIssuanceFee_AndTheRounding()
        Using install As New TestInstall()
            Dim f = OpenForm()
            Try
                Assert.Equal("2,230", f.txt_H施術6.Text)     ' 料金FLG 0, 2術, 初回料金
                Assert.Equal("4,230", f.txt_H労施術7.Text)   ' 料金FLG 1, 2術, 通所
                Assert.Equal("100", f.txt_H施術12.Text)      ' 電療料金
                Assert.Equal("2,710", f.txt_M施術28.Text)    ' 5部位, 訪問3
                Assert.Equal("553", f.txt_M労施術32.Text)    ' 温電料金
                ' The bounds shown here and the values above come from the data the install starts
                ' with. No field is typed before these asserts.
                Assert.Equal("4.1", f.lbl_開始1.Text)
                Assert.Equal("16.0", f.lbl_労終了1.Text)
                Assert.Equal("300", f.txt_労往療2.Text)      ' 特別地域加算
                Assert.Equal("480", f.txt_交付料.Text)
                Assert.Equal("四捨五入", f.comb_端数日.Text) ' DAY=2
                Assert.Equal("切上", f.comb_端数月.Text)     ' MONTH=1
                Assert.Contains("令和6年10月分", f.lbl_当月度.Text)
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub F12_SavesFeesAndRounding_AndReopeningShowsThem()
        Using install As New TestInstall()
            Dim f = OpenForm()
            ' 1700 is typed without a comma and shows as 1,700 after reopening. 2,800 is typed
            ' with one and saved as 2800.
            f.txt_H施術1.Text = "1700"
            f.txt_M労施術31.Text = "210"
            f.txt_労往療1.Text = "2,800"
            f.txt_交付料.Text = "500"
            ' Rounding index 0 is saved as DAY=0 and shows as 切捨 on reopening. The untouched MONTH
            ' stays 1.
            f.comb_端数日.SelectedIndex = 0
            ' Yes answers the save question and OK answers the 料金参照 completion box.
            Using answers As New Answerer(DialogResult.Yes, DialogResult.OK)
                f.Btn_F12.PerformClick()
                Assert.Equal({"保存", "料金参照"}, answers.Captions)
            End Using

            Assert.Equal(1700, CInt(install.Scalar("SELECT 通所 FROM [M_鍼灸料金] WHERE 料金FLG=0 AND 術数=1")))
            ' Only the edited cells change. The other rate set's 通所 stays at 3000 and its 温罨料金 at
            ' 180.
            Assert.Equal(3000, CInt(install.Scalar("SELECT 通所 FROM [M_鍼灸料金] WHERE 料金FLG=1 AND 術数=1")))
            Assert.Equal(210, CInt(install.Scalar("SELECT 温罨料金 FROM [M_マッサージ料金] WHERE 料金FLG=1 AND 部位数=1")))
            Assert.Equal(180, CInt(install.Scalar("SELECT 温罨料金 FROM [M_マッサージ料金] WHERE 料金FLG=0 AND 部位数=1")))
            Assert.Equal(2800, CInt(install.Scalar("SELECT 往療料金 FROM [M_往療料金] WHERE 料金FLG=1 AND 料金ID=2")))
            Assert.Equal(500, CInt(install.Scalar("SELECT 施術報告書交付料 FROM [M_管理]")))
            Dim ini As String = install.ReadIni("余白設定.INI")
            Assert.Contains("[保険請求端数処理]" & vbLf & "DAY=0" & vbLf & "MONTH=1", ini)

            ' A new instance loads again from the database and the INI, so the asserts check what
            ' was stored rather than what was typed.
            f = OpenForm()
            Try
                Assert.Equal("1,700", f.txt_H施術1.Text)
                Assert.Equal("210", f.txt_M労施術31.Text)
                Assert.Equal("2,800", f.txt_労往療1.Text)
                Assert.Equal("500", f.txt_交付料.Text)
                Assert.Equal("切捨", f.comb_端数日.Text)
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub F12_WhenAnUpdateFails_LeavesEveryTableAsItWas()
        Using install As New TestInstall()
            Dim f = OpenForm()
            Try
                ' The table is dropped after the form has loaded, so the save fails partway
                ' through its updates and shows 保存エラー after the Yes.
                install.Sql("DROP TABLE [M_往療料金]")
                f.txt_H施術1.Text = "1700"
                Using answers As New Answerer(DialogResult.Yes, DialogResult.OK)
                    f.Btn_F12.PerformClick()
                    Assert.Equal({"保存", "保存エラー"}, answers.Captions)
                End Using
                Assert.True(f.Visible)
                ' The 鍼灸 fee edited before the failure is still 1610, so the updates already made
                ' were undone together with the failed one.
                Assert.Equal(1610, CInt(install.Scalar("SELECT 通所 FROM [M_鍼灸料金] WHERE 料金FLG=0 AND 術数=1")))
            Finally
                f.Close()
            End Try
        End Using
    End Sub
End Class
