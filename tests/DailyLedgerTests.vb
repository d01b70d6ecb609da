Imports Xunit
Imports E_日計入力

''' <summary>011_E E_日計入力: a day's takings (E_日計表), 15 rows on screen.</summary>
Public Class DailyLedgerTests
    ''' <summary>
    ''' Fills one screen row through its controls, found by name from the row's two-digit suffix.
    ''' "00" is row 1 in the messages. kind is the combo index, not a stored code. The amounts are
    ''' typed as text, and blanks are allowed.
    ''' </summary>
    Private Shared Sub Row(f As 日計表, n As String, name As String, kind As Integer, rate As String, ins As String, other As String, total As String)
        CType(f.mPanel.Controls("txt_患者名" & n), TextBox).Text = name
        CType(f.mPanel.Controls("cmb_保険種別" & n), ComboBox).SelectedIndex = kind
        CType(f.mPanel.Controls("txt_給付割合" & n), TextBox).Text = rate
        CType(f.mPanel.Controls("txt_保険" & n), TextBox).Text = ins
        CType(f.mPanel.Controls("txt_保険外" & n), TextBox).Text = other
        CType(f.mPanel.Controls("txt_合計金額" & n), TextBox).Text = total
    End Sub

    <Fact>
    Public Sub Day_Opened_RowsEntered_InsertedDeleted_RefusedThenSaved_AndShownAgain()
        Using install As New TestInstall()
            Dim f = Shown(New 日計表())
            Try
                Raise(f, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, -120))   ' the date box has focus: nothing scrolls
                Assert.Equal(0, f.VScrollBar.Value)
                ' An empty day and day 32 both get the same single message, so an out-of-range day
                ' is refused the same way as a blank one.
                For Each day In {"", "32"}
                    f.txt_日付.Text = day
                    Using answers As New Answerer()
                        KeyDown(f.txt_日付, Keys.Enter)
                        Assert.Equal({"[日付]を入力してください。"}, answers.Texts)
                    End Using
                Next
                ' A valid day opens it: the entry panel is enabled and the text "05" comes back as
                ' "5".
                f.txt_日付.Text = "05"
                KeyDown(f.txt_日付, Keys.Enter)
                Assert.True(f.mPanel.Enabled)
                Assert.Equal("5", f.txt_日付.Text)

                Row(f, "00", "山田", 0, "1", "1000", "200", "1200")
                Row(f, "01", "鈴木", 1, "3", "1500", "", "1500")
                ' The footer totals add up the rows and format them with separators: insurance
                ' 1000+1500 = 2,500, other 200, total 1200+1500 = 2,700.
                Assert.Equal({"2,500", "200", "2,700"}, {f.lbl_G保険.Text, f.lbl_G保険外.Text, f.lbl_G合計金額.Text})
                ' Insert works at the focused row. The second row is focused, so a blank row
                ' appears there and the row that was second moves to the third.
                f.ActiveControl = f.txt_患者名01
                f.Btn_行挿入.PerformClick()
                Assert.Equal({"", "鈴木"}, {f.txt_患者名01.Text, f.txt_患者名02.Text})
                Row(f, "01", "佐藤", 4, "2", "300", "100", "400")
                f.ActiveControl = f.txt_患者名00
                ' Deleting the focused first row takes a Yes. The rows below move up, and the
                ' totals become 300+1500 = 1,800, 100, and 400+1500 = 1,900.
                Using answers As New Answerer(DialogResult.Yes)
                    f.Btn_行削除.PerformClick()
                End Using
                Assert.Equal({"佐藤", "鈴木", ""}, {f.txt_患者名00.Text, f.txt_患者名01.Text, f.txt_患者名02.Text})
                Assert.Equal({"1,800", "100", "1,900"}, {f.lbl_G保険.Text, f.lbl_G保険外.Text, f.lbl_G合計金額.Text})

                ' row 3, filled one field at a time: each save is refused until the row is whole
                For Each c In {
                    New With {.Fill = Sub() f.txt_備考02.Text = "メモ", .Text = "[患者名]"},
                    New With {.Fill = Sub() f.txt_患者名02.Text = "田中", .Text = "[保険種別]"},
                    New With {.Fill = Sub() f.cmb_保険種別02.SelectedIndex = 6, .Text = "[給付割合]"},
                    New With {.Fill = Sub() f.txt_給付割合02.Text = "5", .Text = "[給付割合]"},
                    New With {.Fill = Sub() f.txt_給付割合02.Text = "10", .Text = "[徴収金額]"},
                    New With {.Fill = Sub() f.txt_保険外02.Text = "500", .Text = "[合計金額]"}}
                    ' Each pass fills one more field of the third row, and the save is refused
                    ' naming the next field still wrong. Yes confirms the save and OK closes the
                    ' error. A rate of 5 is refused, 10 moves on to the amounts, and an other
                    ' amount of 500 still needs its total.
                    c.Fill.Invoke()
                    Using answers As New Answerer(DialogResult.Yes, DialogResult.OK)
                        f.Btn_保存.PerformClick()
                        Assert.Equal(c.Text & "を確認してください。(3行目)", answers.Texts.Last())
                    End Using
                    ' A refused save leaves the panel enabled, so entry can go on.
                    Assert.True(f.mPanel.Enabled)
                Next
                ' With the total filled in, the row is whole. The save shows one box captioned 登録,
                ' and the panel is disabled afterwards.
                f.txt_合計金額02.Text = "500"
                Using answers As New Answerer(DialogResult.Yes)
                    f.Btn_保存.PerformClick()
                    Assert.Equal({"登録"}, answers.Captions)
                End Using
                Assert.False(f.mPanel.Enabled)
                ' Stored rows are numbered by IndexNo from 1 in screen order. The combo index maps
                ' to a code and a name: 4 gives 5 組合, 1 gives 2 国保, and 6 gives 9 －. Blank amounts
                ' are stored as 0.
                Dim rows = install.Query("SELECT IndexNo, 患者名, 保険種別ｺｰﾄﾞ, 保険種別名, 給付割合, 保険金額, 保険外金額, 合計金額, 備考 FROM [E_日計表] WHERE 機関ID=1 AND 日付=5 ORDER BY IndexNo")
                Assert.Equal({"1 佐藤 5 組合 2 300 100 400 ", "2 鈴木 2 国保 3 1500 0 1500 ", "3 田中 9 － 10 0 500 500 メモ"},
                             rows.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))

                f.ActiveControl = f.txt_日付
                Raise(f, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, -120))   ' after a save: still nothing to scroll
                f.txt_日付.Text = "5"
                KeyDown(f.txt_日付, Keys.Enter)
                ' Reopening the day shows the saved rows, but not in their IndexNo order.
                Assert.Equal({"鈴木", "佐藤", "田中"}, {f.txt_患者名00.Text, f.txt_患者名01.Text, f.txt_患者名02.Text})
                ' The reloaded totals: insurance 300+1500+0 = 1,800, other 100+0+500 = 600, total
                ' 400+1500+500 = 2,400.
                Assert.Equal({"1,800", "600", "2,400"}, {f.lbl_G保険.Text, f.lbl_G保険外.Text, f.lbl_G合計金額.Text})
                Assert.Equal({"", ""}, {f.txt_保険外00.Text, f.txt_保険02.Text})   ' a stored 0 shows blank
            Finally
                ' Closing in Finally means a failed assert still closes the form before the
                ' install is disposed.
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Start_WithThePractitionerMissing_ShowsTheWarning()
        Using install As New TestInstall()
            ' The management row points at an institution id with no master row, so the
            ' practitioner label shows the warning text instead of a name.
            install.Sql("UPDATE [M_管理] SET 機関ID=99")             ' no such M_機関 row
            Dim f = Shown(New 日計表())
            Try
                Assert.Equal("？？施術者を確認して下さい", f.lbl_施術者名.Text)
            Finally
                f.Close()
            End Try
        End Using
    End Sub
End Class
