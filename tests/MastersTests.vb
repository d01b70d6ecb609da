Imports Xunit

''' <summary>
''' The list masters: 007_M M_保険者番号（後高）, 008_M M_保険者番号 (and its M保険者番号Dialog, as 012_M
''' opens it), 010_M M_傷病名, 013_M M_被保険者証記号, 014_M M_福祉番号. Each keeps the whole table in
''' memory, shows a page of 20 or 40 rows and writes the table anew on F12.
''' </summary>
Public Class MastersTests
    ''' <summary>007_M: same namespace and class names as 008_M, so it is loaded from its exe (copied beside the tests).</summary>
    Private Shared Function New後高() As Form
        ' The form is built by reflection from that assembly. The tests see it only as a Form and
        ' reach its controls by name through Box and Bar.
        Dim exe = Reflection.Assembly.LoadFrom(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "M_保険者番号（後高）.exe"))
        Return CType(Activator.CreateInstance(exe.GetType("M_保険者番号.M保険者番号")), Form)
    End Function

    Private Shared Function Box(f As Form, name As String) As TextBox
        ' Searches every nested control. Single throws if the name is absent or appears more than
        ' once, so a wrong name fails the test at once.
        Return CType(f.Controls.Find(name, True).Single(), TextBox)
    End Function

    Private Shared Function Bar(f As Form) As VScrollBar
        Return CType(f.Controls.Find("VScrollBar", True).Single(), VScrollBar)
    End Function

    ''' <summary>Clicks a tool-strip button (Btn_行挿入 / Btn_行削除) with the given control focused.</summary>
    Private Shared Sub Click(f As Form, button As String, focused As String)
        f.ActiveControl = Box(f, focused)
        ' Focus is set first because insert and delete act on the row of the focused box. The
        ' button is found by name among the items of every ToolStrip on the form.
        f.Controls.OfType(Of ToolStrip)().SelectMany(Function(t) t.Items.Cast(Of ToolStripItem)()).Single(Function(i) i.Name = button).PerformClick()
    End Sub

    ''' <summary>Turns the mouse wheel down by two notches: 2 × MouseWheelScrollLines rows.</summary>
    Private Shared Function WheelDown(f As Form) As Integer
        ' A delta of -240 is two notches of 120. The assert ties the scroll position to the system
        ' wheel setting, so top varies by machine and later control names are computed from it.
        ' With 3 lines per notch, top is 6.
        Raise(f, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, -240))
        Assert.Equal(2 * SystemInformation.MouseWheelScrollLines, Bar(f).Value)
        Return Bar(f).Value
    End Function

    ''' <summary>F12, answered Yes (then OK); returns the texts of the message boxes.</summary>
    Private Shared Function F12(f As Form) As List(Of String)
        ' Yes confirms the save, and OK closes the result or the error. The texts come back in the
        ' order they were shown.
        Using answers As New Answerer(DialogResult.Yes, DialogResult.OK)
            KeyDown(f, Keys.F12)
            Return answers.Texts
        End Using
    End Function

    Private Shared Function Column(install As TestInstall, sql As String) As String()
        ' Joins each row's values with spaces, so an empty last column leaves a trailing space, as
        ' in "215000 挿入 ".
        Return install.Query(sql).Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)).ToArray()
    End Function

    <Fact>
    Public Sub 保険者番号_RefusesBadRows_Scrolls_AddsInsertsDeletes_SavesAndShowsThemAgain()
        Using install As New TestInstall()
            ' 25 numbers, 210001 to 210025: more than one page, so the wheel has something to
            ' scroll.
            For i = 1 To 25
                install.Sql("INSERT INTO [M_保険者番号] VALUES (?,?,?)", (210000 + i).ToString(), "保険者" & i, "所在地" & i)
            Next
            Dim f = Shown(New M_保険者番号.M保険者番号())
            ' Row 2 is refused with a blank number, with a blank name, and with row 1's number.
            ' The confirmation comes first, and focus returns to row 2's number box.
            For Each c In {
                New With {.Cd = "", .Name = "保険者2", .Text = "[保険者番号]を確認してください。(2行目)"},
                New With {.Cd = "210002", .Name = "", .Text = "[保険者名]を確認してください。(2行目)"},
                New With {.Cd = "210001", .Name = "保険者2", .Text = "[保険者番号]が重複しています。確認してください。" & vbCrLf & "（1行目 － 2行目）"}}
                Box(f, "txt_CD01").Text = c.Cd
                Box(f, "txt_名称01").Text = c.Name
                Assert.Equal({"データ保存しますが、よろしいですか？", c.Text}, F12(f))
                Assert.Same(Box(f, "txt_CD01"), f.ActiveControl)
            Next
            Box(f, "txt_CD01").Text = "210002"

            Dim top = WheelDown(f)
            ' After scrolling, the first row label shows top+1, and row 25 sits at screen index
            ' 24-top. With top 6, that is txt_CD18.
            Assert.Equal((top + 1).ToString(), f.Controls.Find("lbl_行00", True)(0).Text)
            Assert.Equal("210025", Box(f, "txt_CD" & (24 - top).ToString("00")).Text)
            ' Screen row 19 is row top+20. With top 6 that is row 26, the first empty one.
            Box(f, "txt_CD19").Text = "220001"
            Box(f, "txt_名称19").Text = "新保険者"
            KeyDown(f, Keys.Escape)                             ' back to the top, keeping the page's edits
            WheelDown(f)
            ' Inserting at screen row 00 blanks it and pushes row top+1 down to screen row 01.
            Click(f, "Btn_行挿入", "txt_CD00")
            Assert.Equal("", Box(f, "txt_CD00").Text)
            Box(f, "txt_CD00").Text = "215000"
            Box(f, "txt_名称00").Text = "挿入"
            Using answers As New Answerer(DialogResult.Yes)
                ' Deleting screen row 01 removes the original row top+1, so its number is gone
                ' after the save and row top+2 moves up into its place.
                Click(f, "Btn_行削除", "txt_所在地01")
            End Using
            Assert.Equal((210000 + top + 2).ToString(), Box(f, "txt_CD01").Text)
            ' The save writes the table anew and hides the form. The count is 25 + 1 new + 1
            ' inserted − 1 deleted = 26.
            Assert.Equal("保存が完了しました。", F12(f).Last())
            Assert.False(f.Visible)
            Assert.Equal(26L, install.Scalar("SELECT COUNT(*) FROM [M_保険者番号]"))
            Assert.Null(install.Scalar("SELECT 保険者名 FROM [M_保険者番号] WHERE 保険者番号=?", (210000 + top + 1).ToString()))
            ' Both added numbers sort after 210025. Their empty 所在地 leaves the trailing space.
            Assert.Equal({"215000 挿入 ", "220001 新保険者 "}, Column(install, "SELECT * FROM [M_保険者番号] WHERE 保険者番号>'210025'"))

            f = Shown(New M_保険者番号.M保険者番号())
            For i = 1 To 6
                ' Each Down on the last screen row scrolls one row. After six presses, screen rows
                ' 18 and 19 hold rows 25 and 26, and the reload puts the added numbers there, in
                ' number order.
                KeyDown(Box(f, "txt_CD19"), Keys.Down)
            Next
            Assert.Equal({"215000", "220001"}, {Box(f, "txt_CD18").Text, Box(f, "txt_CD19").Text})
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub 保険者番号後高_RefusesARowWithoutItsTown_OnItsPage_InsertsDeletes_SavesAndShowsThemAgain()
        Using install As New TestInstall()
            ' 25 rows, 39210001 to 39210025, so row 26 is the first empty row.
            For i = 1 To 25
                install.Sql("INSERT INTO [M_保険者番号（後期高齢者）] VALUES (?,?,?,?)", (39210000 + i).ToString(), "広域" & i, "市" & i, "所" & i)
            Next
            Dim f = Shown(New後高())
            Dim top = WheelDown(f)
            ' With top 6, n is "19".
            Dim n = (25 - top).ToString("00")                 ' row 26, the first empty one
            Box(f, "txt_CD" & n).Text = "39220001"
            Box(f, "txt_名称" & n).Text = "新広域"
            ' A row without its town is refused. The form scrolls to the page holding row 26
            ' (value 20) and focuses that row's number box at screen row 05, since 26−20−1 = 5.
            Assert.Equal("[市町村名]を確認してください。(26行目)", F12(f).Last())
            Assert.Equal(20, Bar(f).Value)                    ' the page that holds row 26
            Assert.Same(Box(f, "txt_CD05"), f.ActiveControl)
            Box(f, "txt_市町村名05").Text = "新市"
            Click(f, "Btn_行挿入", "txt_名称04")                 ' above row 25
            Box(f, "txt_CD04").Text = "39215000"
            Box(f, "txt_名称04").Text = "挿入"
            Box(f, "txt_市町村名04").Text = "挿入市"
            Using answers As New Answerer(DialogResult.Yes)
                Click(f, "Btn_行削除", "txt_CD00")              ' row 21
            End Using
            ' After the delete, row 22 leads the page and the inserted row has moved up to screen
            ' row 03.
            Assert.Equal({"39210022", "39215000"}, {Box(f, "txt_CD00").Text, Box(f, "txt_CD03").Text})
            Assert.Equal("保存が完了しました。", F12(f).Last())
            ' The count is 25 + 1 + 1 − 1 = 26. 39210021 is gone and its neighbours are unchanged.
            Assert.Equal(26L, install.Scalar("SELECT COUNT(*) FROM [M_保険者番号（後期高齢者）]"))
            Assert.Equal({"39210020 広域20 市20 所20", "39210022 広域22 市22 所22"},
                         Column(install, "SELECT * FROM [M_保険者番号（後期高齢者）] WHERE 保険者番号 IN ('39210020','39210021','39210022')"))
            Assert.Equal({"39215000 挿入 挿入市 ", "39220001 新広域 新市 "}, Column(install, "SELECT * FROM [M_保険者番号（後期高齢者）] WHERE 保険者番号>'39210025'"))

            f = Shown(New後高())
            top = WheelDown(f)
            ' On reload the inserted and new numbers sort last, at rows 25 and 26.
            Assert.Equal({"39215000", "39220001"}, {Box(f, "txt_CD" & (24 - top).ToString("00")).Text, Box(f, "txt_CD" & (25 - top).ToString("00")).Text})
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub 保険者番号Dialog_FiltersByNumberNameAndAddress_AndReturnsTheChosenNumber()
        Using install As New TestInstall()
            ' A five-digit and a seven-digit number are included to test the prefix filter and the
            ' text order.
            For Each r In {({"210001", "保険者A", "岐阜市"}), ({"210002", "保険者B", "大垣市"}), ({"6210003", "組合C", "岐阜市"}), ({"21000", "短番号", "関市"})}
                install.Sql("INSERT INTO [M_保険者番号] VALUES (?,?,?)", r(0), r(1), r(2))
            Next
            Dim f = Shown(New M_印刷設定.M印刷設定())
            Dim seen As New List(Of String)
            ' F1 opens the dialog modally, so a timer drives it from inside the modal loop. It
            ' stops once the grid has rows, so it acts only once.
            Dim pick As New System.Windows.Forms.Timer() With {.Interval = 100}
            AddHandler pick.Tick,
                Sub()
                    Dim dlg = Application.OpenForms.OfType(Of M_印刷設定.M保険者番号Dialog)().FirstOrDefault()
                    If dlg Is Nothing OrElse dlg.DataGridView.RowCount = 0 Then Exit Sub
                    pick.Stop()
                    ' Sets the three filters, focuses the name box, presses Enter, and returns the
                    ' grid's numbers joined by commas.
                    Dim list = Function(number As String, name As String, place As String)
                                   dlg.Sch_保険者番号.Text = number
                                   dlg.Sch_保険者名.Text = name
                                   dlg.Sch_所在地.Text = place
                                   dlg.ActiveControl = dlg.Sch_保険者名
                                   KeyDown(dlg, Keys.Enter)
                                   Return String.Join(",", dlg.DataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(g) CStr(g.Cells("保険者番号").Value)))
                               End Function
                    ' Expected results in order. Empty filters list all four sorted as text,
                    ' "21000" first. "2100" matches as a prefix but not 6210003. "B" narrows by
                    ' name. "*" is not a wildcard. "東京" finds nothing, shows 0 件, and focuses the
                    ' number box.
                    seen.Add(list("", "", ""))
                    seen.Add(list("2100", "", ""))
                    seen.Add(list("2100", "B", ""))
                    seen.Add(list("", "保険者*B", ""))
                    seen.Add(list("", "", "東京") & "|" & dlg.ToolStripStatusLabel.Text & "|" & dlg.ActiveControl.Name)
                    seen.Add(list("", "", "岐阜"))
                    ' Enter on grid row 1 returns its number, 6210003, to txt_CD00. The dialog
                    ' closes, and KeyDown returns.
                    dlg.DataGridView.CurrentCell = dlg.DataGridView.Rows(1).Cells(0)
                    KeyDown(dlg.DataGridView, Keys.Enter)
                End Sub
            pick.Start()
            KeyDown(f.txt_CD00, Keys.F1)
            pick.Dispose()
            Assert.Equal({"21000,210001,210002,6210003", "21000,210001,210002", "210002", "", "|データ件数 0件|Sch_保険者番号", "210001,6210003"}, seen)
            Assert.Equal("6210003", f.txt_CD00.Text)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub 傷病名_Scrolls_AddsInsertsDeletes_SavesAsSlotPlus10_KeepingTheAcupunctureNames()
        Using install As New TestInstall()
            ' Ids 10 to 54 with 鍼灸FLG 0. The install's own FLG 1 rows are kept apart and number 6.
            For i = 1 To 45
                install.Sql("INSERT INTO [M_傷病] VALUES (?,?,0)", i + 9, "傷病" & i)
            Next
            Dim f = Shown(New M_傷病名.M傷病名())
            Assert.Equal("傷病1", Box(f, "txt_名称00").Text)       ' 鍼灸FLG 1 names are not listed
            Dim top = WheelDown(f)
            Assert.Equal("傷病45", Box(f, "txt_名称" & (44 - top).ToString("00")).Text)
            ' Screen row 45-top is row 46, the first empty one.
            Box(f, "txt_名称" & (45 - top).ToString("00")).Text = "新傷病"
            Click(f, "Btn_行挿入", "txt_名称00")
            Box(f, "txt_名称00").Text = "挿入"
            Using answers As New Answerer(DialogResult.Yes)
                Click(f, "Btn_行削除", "txt_名称02")
            End Using
            Assert.Equal("保存が完了しました。", F12(f).Last())
            Assert.Equal(6L, install.Scalar("SELECT COUNT(*) FROM [M_傷病] WHERE 鍼灸FLG=1"))
            Assert.Equal(46L, install.Scalar("SELECT COUNT(*) FROM [M_傷病] WHERE 鍼灸FLG=0"))
            ' Saved ids are the 0-based row index + 10. The inserted row top+1 gets top+10, then
            ' come the original rows top+1 and top+3 (top+2 was deleted), and row 46 gets 55.
            Dim id = top + 10
            Assert.Equal({$"{id} 挿入", $"{id + 1} 傷病{top + 1}", $"{id + 2} 傷病{top + 3}", "55 新傷病"},
                         Column(install, $"SELECT 傷病ID, 傷病名 FROM [M_傷病] WHERE 傷病ID IN ({id},{id + 1},{id + 2},55)"))

            f = Shown(New M_傷病名.M傷病名())
            top = WheelDown(f)
            Assert.Equal("新傷病", Box(f, "txt_名称" & (45 - top).ToString("00")).Text)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub 被保険者証記号_Scrolls_AddsInsertsDeletes_SavesAsPositionPlus1_AndShowsThemAgain()
        Using install As New TestInstall()
            ' Codes 1 to 45, saved back as position + 1.
            For i = 1 To 45
                install.Sql("INSERT INTO [M_被保険者証記号] VALUES (?,?)", i, "記号" & i)
            Next
            Dim f = Shown(New M_被保険者証記号.M被保険者証記号())
            Dim top = WheelDown(f)
            Assert.Equal("記号45", Box(f, "txt_名称" & (44 - top).ToString("00")).Text)
            Box(f, "txt_名称" & (45 - top).ToString("00")).Text = "新記号"
            KeyDown(f, Keys.Escape)                             ' back to the top, keeping the page's edits
            WheelDown(f)
            Click(f, "Btn_行挿入", "txt_名称00")
            Box(f, "txt_名称00").Text = "挿入"
            Using answers As New Answerer(DialogResult.Yes)
                Click(f, "Btn_行削除", "txt_名称02")
            End Using
            Assert.Equal("保存が完了しました。", F12(f).Last())
            Assert.Equal(46L, install.Scalar("SELECT COUNT(*) FROM [M_被保険者証記号]"))
            ' The inserted row top+1 gets code top+1, the following rows renumber, the deleted
            ' original row top+2 drops out, and row 46 gets 46.
            Assert.Equal({$"{top + 1} 挿入", $"{top + 2} 記号{top + 1}", $"{top + 3} 記号{top + 3}", "46 新記号"},
                         Column(install, $"SELECT * FROM [M_被保険者証記号] WHERE 被保険者証記号ｺｰﾄﾞ IN ({top + 1},{top + 2},{top + 3},46)"))

            f = Shown(New M_被保険者証記号.M被保険者証記号())
            top = WheelDown(f)
            Assert.Equal("新記号", Box(f, "txt_名称" & (45 - top).ToString("00")).Text)
            Box(f, "txt_名称00").Text = "a" & StrDup(6, "記")           ' 13 bytes: the whole characters within 10 stay
            Assert.Equal("a" & StrDup(4, "記"), Box(f, "txt_名称00").Text)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub 福祉番号_RefusesBadRows_Scrolls_AddsInsertsDeletes_SavesAndShowsThemAgain()
        Using install As New TestInstall()
            ' 8101 to 8145, stored as text.
            For i = 1 To 45
                install.Sql("INSERT INTO [M_福祉番号] VALUES (?,?)", (8100 + i).ToString(), "町" & i)
            Next
            Dim f = Shown(New M_福祉番号.M福祉番号())
            ' The same three refusals as the insurer master. Only the last message is checked, and
            ' focus returns to row 2's number box.
            For Each c In {
                New With {.Cd = "", .Name = "町2", .Text = "[福祉番号]を確認してください。(2行目)"},
                New With {.Cd = "8102", .Name = "", .Text = "[市町村名]を確認してください。(2行目)"},
                New With {.Cd = "8101", .Name = "町2", .Text = "[福祉番号]が重複しています。確認してください。" & vbCrLf & "（1行目 － 2行目）"}}
                Box(f, "txt_CD01").Text = c.Cd
                Box(f, "txt_名称01").Text = c.Name
                Assert.Equal(c.Text, F12(f).Last())
                Assert.Same(Box(f, "txt_CD01"), f.ActiveControl)
            Next
            Box(f, "txt_CD01").Text = "8102"

            Dim top = WheelDown(f)
            Assert.Equal("8145", Box(f, "txt_CD" & (44 - top).ToString("00")).Text)
            Box(f, "txt_CD" & (45 - top).ToString("00")).Text = "8200"
            Box(f, "txt_名称" & (45 - top).ToString("00")).Text = "新町"
            KeyDown(f, Keys.Escape)                             ' back to the top, keeping the page's edits
            WheelDown(f)
            Click(f, "Btn_行挿入", "txt_名称00")
            Box(f, "txt_CD00").Text = "8150"
            Box(f, "txt_名称00").Text = "挿入町"
            Using answers As New Answerer(DialogResult.Yes)
                Click(f, "Btn_行削除", "txt_CD01")
            End Using
            ' The insert at screen row 00 pushes row top+1 down, and the delete at screen row 01
            ' removes it, leaving 8100+top+2 there.
            Assert.Equal((8100 + top + 2).ToString(), Box(f, "txt_CD01").Text)
            Assert.Equal("保存が完了しました。", F12(f).Last())
            Assert.Equal(46L, install.Scalar("SELECT COUNT(*) FROM [M_福祉番号]"))
            Assert.Null(install.Scalar("SELECT 市町村名 FROM [M_福祉番号] WHERE 福祉番号=?", (8100 + top + 1).ToString()))
            ' The numbers are compared as text, so only 8150 and 8200 sort after '8145'.
            Assert.Equal({"8150 挿入町", "8200 新町"}, Column(install, "SELECT * FROM [M_福祉番号] WHERE 福祉番号>'8145'"))

            f = Shown(New M_福祉番号.M福祉番号())
            top = WheelDown(f)
            Assert.Equal({"8150", "8200"}, {Box(f, "txt_CD" & (44 - top).ToString("00")).Text, Box(f, "txt_CD" & (45 - top).ToString("00")).Text})
            Box(f, "txt_名称00").Text = "a" & StrDup(10, "町")          ' 21 bytes: the whole characters within 20 stay
            Assert.Equal("a" & StrDup(9, "町"), Box(f, "txt_名称00").Text)
            f.Close()
        End Using
    End Sub
End Class
