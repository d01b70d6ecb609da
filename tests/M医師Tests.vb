Imports Xunit

''' <summary>022_M M_医師: the consenting doctors corrected, added and deleted in the grid, and written anew on F12.</summary>
Public Class M医師Tests
    <Fact>
    Public Sub EditsAddsDeletes_RefusesARowWithoutName_AndWritesTheTableAnew()
        Using install As New TestInstall()
            ' The empty literals fill the columns the test does not check, which is why the joined
            ' rows at the end hold double spaces.
            For Each d In {({"001", "山田　一郎", "岐阜病院"}), ({"002", "鈴木　花子", "大垣医院"}), ({"003", "田中　三郎", "関医院"})}
                install.Sql("INSERT INTO [M_医師] VALUES (?,?,'',?,'','')", d(0), d(1), d(2))
            Next
            Dim f = Shown(New M_医師.M医師())
            Dim grid = f.DataGridView
            Assert.Equal(" [ 令和6年10月分 ]", f.lbl_当月度.Text)
            Assert.Equal({"001", "002", "003"}, grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("医師ID").Value)))

            grid.Rows(2).Cells("病院名").Value = "関病院"
            grid.CurrentCell = grid.Rows(1).Cells(1)
            grid.Rows(1).Selected = True
            ' Delete on the selected second row removes 002, so 003 moves to index 1 and the
            ' grid's new row moves to index 2.
            KeyDown(grid, Keys.Delete)
            ' a new doctor typed into the grid's last line, first without a name
            grid.CurrentCell = grid.Rows(grid.NewRowIndex).Cells("病院名")
            ' Typing only 病院名 into the new row turns it into row index 2, the third line, with an
            ' empty 医師名.
            grid.BeginEdit(True)
            grid.EditingControl.Text = "岐阜ｸﾘﾆｯｸ"
            grid.EndEdit()
            ' Yes answers the save question. The error box then gets OK by fallback, which is why
            ' its text is taken with Last.
            Using answers As New Answerer(DialogResult.Yes)
                KeyDown(f, Keys.F12)
                Assert.Equal("[医師名]を確認してください。(3行目)", answers.Texts.Last())
            End Using
            ' Still three rows after the refusal: neither the deletion nor the edit was written.
            Assert.Equal(3L, install.Scalar("SELECT COUNT(*) FROM [M_医師]"))

            grid.Rows(2).Cells("医師名").Value = "佐藤　次郎"
            ' After the name is filled in, Yes answers the save question and OK answers the
            ' completion box.
            Using answers As New Answerer(DialogResult.Yes, DialogResult.OK)
                KeyDown(f, Keys.F12)
                Assert.Equal("保存が完了しました。", answers.Texts.Last())
            End Using
            Assert.False(f.Visible)
            ' The new doctor gets 004, one past the highest ID. 002 is gone and 003's hospital is
            ' corrected, so the table holds exactly the grid's rows.
            Assert.Equal({"001 山田　一郎  岐阜病院  ", "003 田中　三郎  関病院  ", "004 佐藤　次郎  岐阜ｸﾘﾆｯｸ  "},
                         install.Query("SELECT * FROM [M_医師] ORDER BY 医師ID").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))
        End Using
    End Sub
End Class
