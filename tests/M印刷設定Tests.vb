Imports Xunit
Imports M_印刷設定

''' <summary>012_M M_印刷設定: 委任 and 総括票 per insurer number, 20 rows at a time.</summary>
Public Class M印刷設定Tests
    ''' <summary>Insurers 210001-210022 with a setting each, and one 後期高齢者 insurer without.</summary>
    Private Shared Function MakeInstall() As TestInstall
        ' Insurer i gets agent i Mod 3 and 総括票 i Mod 2. So 210001 has agent 1 with 総括票 set, and
        ' 210003 has agent 0 with it clear. The 後期高齢者 insurer gets no row in M_印刷設定.
        Dim install As New TestInstall()
        For i = 1 To 22
            install.Sql("INSERT INTO [M_保険者番号] (保険者番号,保険者名) VALUES (?,?)", (210000 + i).ToString(), "保険者" & i)
            install.Sql("INSERT INTO [M_印刷設定] (保険者番号,委任代理人,総括票) VALUES (?,?,?)", (210000 + i).ToString(), i Mod 3, i Mod 2)
        Next
        install.Sql("INSERT INTO [M_保険者番号（後期高齢者）] (保険者番号,保険者名,市町村名) VALUES ('39210010','広域連合','岐阜市')")
        Return install
    End Function

    Private Shared Function OpenForm() As M印刷設定
        Return Shown(New M印刷設定())
    End Function

    <Fact>
    Public Sub Load_ShowsTheSettings_ArrowKeysScroll_KeysFiltered_DeleteClearsTheAgent()
        Using install = MakeInstall()
            Dim f = OpenForm()
            Try
                ' Row 00 holds 210001, whose agent value 1 shows as 代理人（会長）, and its odd number
                ' sets the checkbox.
                Assert.Equal({"210001", "保険者1", "代理人（会長）"}, {f.txt_CD00.Text, f.lbl_名称00.Text, f.Cmb_委任00.Text})
                Assert.True(f.chk_総括票00.Checked)
                Assert.Equal("210020", f.txt_CD19.Text)
                ' Down on the last visible row scrolls by one instead of moving focus. With 22
                ' insurers, two Downs give scroll value 2, and row 19 shows the 22nd insurer.
                KeyDown(f.txt_CD19, Keys.Down)
                KeyDown(f.txt_CD19, Keys.Down)
                Assert.Equal(2, f.VScrollBar.Value)
                Assert.Equal("210022", f.txt_CD19.Text)
                ' Up on the first row scrolls back by one: value 1, so row 00 shows 210002.
                KeyDown(f.chk_総括票00, Keys.Up)
                Assert.Equal(1, f.VScrollBar.Value)
                Assert.Equal("210002", f.txt_CD00.Text)

                ' Each call raises KeyPress on a code box and reports Handled. A digit passes, a
                ' letter is swallowed, and backspace (character 8) passes.
                Dim press = Function(c As Char)
                                Dim e As New KeyPressEventArgs(c)
                                Raise(f.txt_CD05, "OnKeyPress", e)
                                Return e.Handled
                            End Function
                Assert.Equal({False, True, False}, {press("7"c), press("a"c), press(ChrW(8))})

                ' Delete on an agent combo leaves it with no selection.
                KeyDown(f.Cmb_委任00, Keys.Delete)
                Assert.Equal(-1, f.Cmb_委任00.SelectedIndex)
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub UnknownCodeRefused_F1PicksAnInsurer_RowDeleted_AndSaved()
        Using install = MakeInstall()
            ' 210099 is an insurer without a setting, so the F1 dialog can offer it for a new row.
            install.Sql("INSERT INTO [M_保険者番号] (保険者番号,保険者名) VALUES ('210099','保険者99')")
            Dim f = OpenForm()
            ' Three Downs scroll to value 3, so rows 4 to 23 are shown. Row 23, one past the 22
            ' settings, is the blank row at CD19.
            For i = 1 To 3
                KeyDown(f.txt_CD19, Keys.Down)
            Next
            Assert.Equal("", f.txt_CD19.Text)          ' the row after the last
            ' 99999999 is in neither insurer table, so F12 refuses it with a single box answered
            ' OK.
            f.txt_CD19.Text = "99999999"
            Using answers As New Answerer(DialogResult.OK)
                f.Btn_F12.PerformClick()
                Assert.Equal({"該当する[保険者番号]は登録されていません。"}, answers.Texts)
            End Using

            ' F1: the dialog lists M_保険者番号; Enter on 210099 takes it
            Dim pick As New System.Windows.Forms.Timer() With {.Interval = 100}
            ' The dialog is answered with Enter on the chosen row, not with Answerer's
            ' double-click, and only once its grid has rows to search.
            AddHandler pick.Tick, Sub()
                                      Dim dlg = Application.OpenForms.OfType(Of M保険者番号Dialog)().FirstOrDefault()
                                      If dlg Is Nothing OrElse dlg.DataGridView.RowCount = 0 Then Exit Sub
                                      pick.Stop()
                                      Dim row = dlg.DataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("保険者番号").Value) = "210099")
                                      dlg.DataGridView.CurrentCell = row.Cells(0)
                                      KeyDown(dlg.DataGridView, Keys.Enter)
                                  End Sub
            pick.Start()
            ' KeyDown returns only after the dialog has closed, so by then the timer has already
            ' made its pick and can be disposed.
            KeyDown(f.txt_CD19, Keys.F1)
            pick.Dispose()
            Assert.Equal("210099", f.txt_CD19.Text)
            f.Cmb_委任19.SelectedIndex = 2
            ' After Escape, three Downs again bring scroll value 3, so row 00 holds the fourth
            ' insurer.
            KeyDown(f, Keys.Escape)                     ' back to the top, keeping the page's edits
            For i = 1 To 3
                KeyDown(f.txt_CD19, Keys.Down)
            Next

            f.ActiveControl = f.txt_CD00                ' 210004
            ' In order: Yes for the 行削除 question, Yes for the 保存 question, and OK for the
            ' completion box.
            Using answers As New Answerer(DialogResult.Yes, DialogResult.Yes, DialogResult.OK)
                f.Btn_行削除.PerformClick()
                ' Deleting 210004 pulls the later rows up by one: 210005 reaches row 00, and
                ' 210099 moves from row 19 to row 18.
                Assert.Equal("210005", f.txt_CD00.Text)
                Assert.Equal("210099", f.txt_CD18.Text)
                f.Btn_F12.PerformClick()
                Assert.Equal({"行削除", "保存", "印刷設定"}, answers.Captions)
            End Using
            Assert.False(f.Visible)
            Assert.Null(install.Scalar("SELECT 保険者番号 FROM [M_印刷設定] WHERE 保険者番号='210004'"))
            ' 22 rows: the original 22, less 210004, plus 210099.
            Assert.Equal(22L, install.Scalar("SELECT COUNT(*) FROM [M_印刷設定]"))
            Assert.Equal(2, CInt(install.Scalar("SELECT 委任代理人 FROM [M_印刷設定] WHERE 保険者番号='210099'")))
        End Using
    End Sub

    <Fact>
    Public Sub F12_RefusesRowsWithoutAName_WithoutAnAgent_OrTwice_ThenSavesAKoukiNumber()
        Using install = MakeInstall()
            Dim f = OpenForm()
            ' Each case puts a bad third row (index 02) in front of F12: no code, no agent, or
            ' 210002, which row 2 already holds. Each must name 3行目 and send focus back to the
            ' code box.
            For Each c In {
                New With {.Code = "", .Agent = 0, .Text = "[保険者番号]を確認してください。(3行目)"},
                New With {.Code = "210001", .Agent = -1, .Text = "[委任／支払機関]を確認してください。(3行目)"},
                New With {.Code = "210002", .Agent = 0, .Text = "[印刷設定]が重複しています。確認してください。" & vbCrLf & "（2行目 － 3行目）"}}
                f.txt_CD02.Text = c.Code
                f.Cmb_委任02.SelectedIndex = c.Agent
                ' Yes answers the save question, and OK answers the error, which comes last.
                Using answers As New Answerer(DialogResult.Yes, DialogResult.OK)
                    f.Btn_F12.PerformClick()
                    Assert.Equal(c.Text, answers.Texts.Last())
                End Using
                Assert.Same(f.txt_CD02, f.ActiveControl)
            Next
            ' The form stays open after all three refusals.
            Assert.True(f.Visible)

            ' 39210010 exists only in the 後期高齢者 table, and the save accepts it.
            f.txt_CD02.Text = "39210010"
            f.Cmb_委任02.SelectedIndex = 2
            Using answers As New Answerer(DialogResult.Yes, DialogResult.OK)
                f.Btn_F12.PerformClick()
                Assert.Equal({"保存", "印刷設定"}, answers.Captions)
            End Using
            Assert.Equal(2, CInt(install.Scalar("SELECT 委任代理人 FROM [M_印刷設定] WHERE 保険者番号='39210010'")))
            ' Row 3 first held 210003. Saving after its code was replaced leaves 210003 without a
            ' setting.
            Assert.Null(install.Scalar("SELECT 保険者番号 FROM [M_印刷設定] WHERE 保険者番号='210003'"))
        End Using
    End Sub
End Class
