' Edits one day's ledger of per-patient insurance and non-insurance amounts for one institution.
' Pressing Enter in txt_日付 loads that day's E_日計表 rows into the Mデータ array, and the panel shows
' z行数 of them at a time through VScrollBar. Btn_保存 then replaces the day's stored rows with the
' array's contents. 明細格納 copies the visible controls back into Mデータ at offset VScrollBar.Value,
' and VScrollBar_ValueChanged redraws the page from Mデータ, so edits survive only if 明細格納 runs
' before the offset moves. The grand-total labels are the visible rows' amounts plus G_保険, G_保険外
' and G_合計金額, which ValueChanged keeps as the totals of the rows off the page, while データ表示FLG
' stops recalculation during a redraw and w_ActiveCtl carries focus across it.
Partial Public Class 日計表
    Inherits System.Windows.Forms.Form

    'データ格納用配列

    'データ保存
    Private Sub Btn_保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_保存.Click
        ' Answering No leaves everything untouched and returns focus to the first row's name box.
        If MessageBox.Show("登録しますが、よろしいですか？", "登録", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            txt_患者名00.Focus()
            Exit Sub
        End If

        明細格納()


        '空欄チェック
        For i As Integer = 0 To Mデータ.Length - 1
            With Mデータ(i)
                ' A row counts as used when any of name, type, rate, the two amounts or the note
                ' is filled; fully blank rows are skipped here and again at insert, and 合計金額 alone
                ' does not make a row used.
                If Not String.IsNullOrEmpty(.患者名.Trim) OrElse Not String.IsNullOrEmpty(.保険種別.Trim) _
                OrElse Not String.IsNullOrEmpty(.給付割合.Trim) OrElse Not String.IsNullOrEmpty(.保険.Trim) _
                OrElse Not String.IsNullOrEmpty(.保険外.Trim) OrElse Not String.IsNullOrEmpty(.備考.Trim) Then
                    Dim エラー As Boolean = True

                    If String.IsNullOrEmpty(.患者名.Trim) Then
                        MessageBox.Show("[患者名]を確認してください。(" & i + 1 & "行目)", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ElseIf String.IsNullOrEmpty(.保険種別.Trim) Then
                        MessageBox.Show("[保険種別]を確認してください。(" & i + 1 & "行目)", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ElseIf String.IsNullOrEmpty(.給付割合.Trim) Then
                        MessageBox.Show("[給付割合]を確認してください。(" & i + 1 & "行目)", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Else
                        Dim 給付割合 As Integer
                        ' Text that does not parse leaves 0, which none of the tests below
                        ' rejects.
                        Integer.TryParse(.給付割合, 給付割合)
                        ' Rates 4, 5 and 6 and anything above 10 are refused; for example 3, 7 and
                        ' 10 pass.
                        If 給付割合 = 4 OrElse 給付割合 = 5 OrElse 給付割合 = 6 OrElse 給付割合 > 10 Then
                            MessageBox.Show("[給付割合]を確認してください。(" & i + 1 & "行目)", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        ElseIf String.IsNullOrEmpty(.保険.Trim) AndAlso String.IsNullOrEmpty(.保険外.Trim) Then
                            MessageBox.Show("[徴収金額]を確認してください。(" & i + 1 & "行目)", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        ElseIf String.IsNullOrEmpty(.合計金額.Trim) Then
                            MessageBox.Show("[合計金額]を確認してください。(" & i + 1 & "行目)", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Else
                            エラー = False
                        End If
                    End If

                    If エラー Then
                        'エラー行を表示してフォーカス
                        Dim 表示行 As Integer
                        ' Moves to the page holding row i so that its name box is on screen; rows
                        ' on the first page use offset 0.
                        If i < z行数 Then
                            VScrollBar.Value = 0
                            表示行 = i
                        Else
                            ' Rounds down to a page boundary: with z行数 of 15 and i of 37,
                            ' Int(37/15)=2 gives offset 30 and on-screen row 7. Setting the value
                            ' raises ValueChanged, which redraws that page before the focus below.
                            Dim 先頭行 As Integer = CInt(Int(i / z行数) * z行数)
                            VScrollBar.Value = 先頭行
                            表示行 = i - 先頭行
                        End If
                        Ctrl_患者名(表示行).Focus()
                        Ctrl_患者名(表示行).SelectAll()
                        Exit Sub
                    End If
                End If
            End With
        Next

        ToolStripStatusLabel.Text = "日報データ 登録中..."
        ' Lets the status text paint before the database work blocks the UI thread.
        Application.DoEvents()

        Try

            ' The delete and all inserts share one transaction, so a failure part way through
            ' leaves the day's previously saved rows in place.
            OLETxn = Cnn.BeginTransaction
            Cmd.Transaction = OLETxn

            '「E_日計表」に登録済の情報を消去
            Cmd.CommandText = "DELETE FROM [E_日計表] WHERE (機関ID=" & M機関ID & ") AND (日付=" & txt_日付.Text & ")"
            ' Removes every stored row for this institution and day; the loop below writes the
            ' whole day again, so rows blanked on screen disappear from the table.
            Cmd.ExecuteNonQuery()

            ' Row numbers are reassigned from 1 on each save and advance only for inserted rows,
            ' so skipped blank rows leave no gaps.
            Dim No As Integer = 1
            ' Institution, day and a save timestamp are written into the SQL text once; the
            ' per-row values go through the parameters below.
            Cmd.CommandText = "INSERT INTO [E_日計表] VALUES(" & M機関ID & "," & txt_日付.Text & ",@No,@患者ID,@患者名,@保険種別CD,@保険種別名,@給付割合,@保険,@保険外,@合計金額,@備考,'" & Date.Now & "')"

            ' OleDb binds parameters by position, not by name, so these Add calls must stay in the
            ' same order as the placeholders in the INSERT text.
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@No", OleDb.OleDbType.TinyInt)
            Cmd.Parameters.Add("@患者ID", OleDb.OleDbType.VarChar)
            Cmd.Parameters.Add("@患者名", OleDb.OleDbType.VarChar)
            Cmd.Parameters.Add("@保険種別CD", OleDb.OleDbType.TinyInt)
            Cmd.Parameters.Add("@保険種別名", OleDb.OleDbType.VarChar)
            Cmd.Parameters.Add("@給付割合", OleDb.OleDbType.VarChar)
            Cmd.Parameters.Add("@保険", OleDb.OleDbType.Currency)
            Cmd.Parameters.Add("@保険外", OleDb.OleDbType.Currency)
            Cmd.Parameters.Add("@合計金額", OleDb.OleDbType.Currency)
            Cmd.Parameters.Add("@備考", OleDb.OleDbType.VarChar)

            For i As Integer = 0 To Mデータ.Length - 1
                With Mデータ(i)
                    ' Only rows with a name are stored; the validation above has already refused
                    ' rows that hold other data but no name.
                    If Not String.IsNullOrEmpty(.患者名) Then
                        Dim 保険種別CD As String = ""
                        ' Maps the type name to a numeric code; any name not listed here gets 9.
                        Select Case .保険種別
                            Case "後期" : 保険種別CD = 1
                            Case "国保" : 保険種別CD = 2
                            Case "退職" : 保険種別CD = 3
                            Case "協会" : 保険種別CD = 4
                            Case "組合" : 保険種別CD = 5
                            Case "共済" : 保険種別CD = 6
                            Case Else : 保険種別CD = 9
                        End Select

                        Cmd.Parameters("@No").Value = No
                        Cmd.Parameters("@患者ID").Value = .患者ID
                        Cmd.Parameters("@患者名").Value = .患者名
                        Cmd.Parameters("@保険種別CD").Value = 保険種別CD
                        Cmd.Parameters("@保険種別名").Value = .保険種別
                        Cmd.Parameters("@給付割合").Value = .給付割合
                        ' Amounts are held as comma-grouped text; commas are removed before
                        ' parsing, so "12,345" becomes 12345, and an empty amount is stored as 0.
                        Cmd.Parameters("@保険").Value = Long.Parse(IIf(String.IsNullOrEmpty(.保険), 0, Replace(.保険, ",", "")))
                        Cmd.Parameters("@保険外").Value = Long.Parse(IIf(String.IsNullOrEmpty(.保険外), 0, Replace(.保険外, ",", "")))
                        Cmd.Parameters("@合計金額").Value = Long.Parse(IIf(String.IsNullOrEmpty(.合計金額), 0, Replace(.合計金額, ",", "")))
                        Cmd.Parameters("@備考").Value = .備考

                        Cmd.ExecuteNonQuery()

                        No += 1
                    End If
                End With
            Next


            ' Cmd is shared with the load query, so its parameter list is emptied before the
            ' command is reused.
            Cmd.Parameters.Clear()
            OLETxn.Commit()

        Catch ex As Exception
            ' When a transaction was begun, the delete and any inserts already run are undone.
            If OLETxn IsNot Nothing Then
                OLETxn.Rollback()
            End If
            ToolStripStatusLabel.Text = ""
            MessageBox.Show("エラーが発生しました。処理を中断します。" & vbCrLf & ex.Message, "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Err.Clear()
            ' Leaves the screen and Mデータ as they are, so the user can correct the input and save
            ' again.
            Exit Sub
        End Try

        ToolStripStatusLabel.Text = ""

        画面クリア()
        ' After a successful save the grid is locked and only the day field is usable, so the next
        ' step is choosing a day; Mデータ itself is blanked when that day is loaded.
        mPanel.Enabled = False

        Me.Btn_行挿入.Enabled = False
        Me.Btn_行削除.Enabled = False
        Me.Btn_保存.Enabled = False

        Me.txt_日付.Enabled = True
        Me.lbl_日付.Enabled = True
        Me.txt_日付.Focus()

    End Sub

    '画面初期化
    Public Sub 画面クリア()
        Dim Mcontrol As Control

        ' Blanks every text and masked box placed directly in mPanel; combo selections and
        ' Ctrl_患者ID are reset separately in the loop below.
        For Each Mcontrol In Me.mPanel.Controls
            If TypeOf Mcontrol Is TextBox OrElse TypeOf Mcontrol Is MaskedTextBox Then
                Mcontrol.Text = ""
            End If
        Next

        ' Resets fifteen rows, indexes 0 to 14, of the per-row control arrays.
        For No As Integer = 0 To 14
            Ctrl_保険種別(No).SelectedIndex = -1
            Ctrl_患者ID(No).Text = ""
        Next

        lbl_G保険.Text = ""
        lbl_G保険外.Text = ""
        lbl_G合計金額.Text = ""
        ' Zeroes the off-page totals that TextBox合計金額_TextChanged adds to the visible sums.
        G_保険 = 0
        G_保険外 = 0
        G_合計金額 = 0

        ' Forgetting the active control stops VScrollBar_ValueChanged from refocusing a control
        ' after the screen is cleared.
        w_ActiveCtl = Nothing
    End Sub

    '日付 確定
    Private Sub txt_日付_KeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_日付.KeyDown

        ' Enter confirms the day; Escape closes the form.
        Select Case e.KeyCode
            Case Keys.Enter

                ' An empty day is refused before any state is touched.
                If String.IsNullOrEmpty(txt_日付.Text.Trim) Then
                    MessageBox.Show("[日付]を入力してください。", "日付 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                Dim 日 As Integer
                ' Normalizes the text: "05" becomes "5", and text that does not parse becomes "0",
                ' which the range check below refuses.
                Integer.TryParse(Me.txt_日付.Text, 日)
                txt_日付.Text = 日.ToString

                ' The valid range is 1 up to the number of days in the month of M月度, for example
                ' 29 for February of a leap year.
                Dim total_day As Integer = DateTime.DaysInMonth(DateTime.Parse(M月度).Year, DateTime.Parse(M月度).Month)
                If Int32.Parse(Me.txt_日付.Text) <= 0 OrElse Int32.Parse(Me.txt_日付.Text) > total_day Then
                    MessageBox.Show("[日付]を入力してください。", "日付 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                画面クリア()

                ' Blanks every slot of Mデータ so that rows of a previously loaded day cannot remain
                ' after the rows read for this day.
                For j As Integer = 0 To Mデータ.Length - 1
                    With Mデータ(j)
                        .患者名 = ""
                        .保険種別 = ""
                        .給付割合 = ""
                        .保険 = ""
                        .保険外 = ""
                        .合計金額 = ""
                        .備考 = ""
                        .患者ID = ""
                    End With
                Next

                Dim G保険 As Long = 0
                Dim G保険外 As Long = 0
                Dim G合計金額 As Long = 0
                Dim i As Integer = 0

                ToolStripStatusLabel.Text = "日報データ 読込中..."
                Application.DoEvents()
                ' Rows come back grouped by type code, then by name and stored number, and fill
                ' Mデータ from index 0 in that order; the next save renumbers them in this order.
                Cmd.CommandText = "SELECT * FROM [E_日計表] WHERE (機関ID=" & M機関ID & ") AND (日付=" & txt_日付.Text & ") " & _
                                  "ORDER BY 保険種別ｺｰﾄﾞ,患者名,IndexNo"

                Rdr = Cmd.ExecuteReader
                Do Until Rdr.Read = False
                    With Mデータ(i)
                        .患者名 = Rdr("患者名").ToString
                        .保険種別 = Rdr("保険種別名").ToString
                        .給付割合 = Rdr("給付割合").ToString
                        ' Stored amounts are formatted with no decimals and with digit grouping,
                        ' so 12345 becomes "12,345", the same text form that 明細格納 produces.
                        .保険 = FormatNumber(Rdr("保険金額"), 0, TriState.True, TriState.False, TriState.True)
                        .保険外 = FormatNumber(Rdr("保険外金額"), 0, TriState.True, TriState.False, TriState.True)
                        .合計金額 = FormatNumber(Rdr("合計金額"), 0, TriState.True, TriState.False, TriState.True)
                        .備考 = Rdr("備考").ToString
                        .患者ID = Rdr("患者ID").ToString

                        ' Totals are summed from the raw column values, not from the formatted
                        ' text.
                        G保険 += Rdr("保険金額")
                        G保険外 += Rdr("保険外金額")
                        G合計金額 += Rdr("合計金額")

                        i += 1
                    End With
                Loop
                Rdr.Close()

                '再集計
                Me.lbl_G保険.Text = FormatNumber(G保険, 0, TriState.True, TriState.False, TriState.True)
                Me.lbl_G保険外.Text = FormatNumber(G保険外, 0, TriState.True, TriState.False, TriState.True)
                Me.lbl_G合計金額.Text = FormatNumber(G合計金額, 0, TriState.True, TriState.False, TriState.True)

                ' ValueChanged fires only when the value actually changes, so when the page is
                ' already at 0 the handler is called directly to draw the loaded rows.
                If VScrollBar.Value = 0 Then
                    VScrollBar_ValueChanged(VScrollBar, Nothing)
                Else
                    VScrollBar.Value = 0
                End If

                ToolStripStatusLabel.Text = ""

                ' The day is locked while its rows are edited and is released again after a save.
                txt_日付.Enabled = False
                lbl_日付.Enabled = False
                mPanel.Enabled = True

                Me.Btn_行挿入.Enabled = True
                Me.Btn_行削除.Enabled = True
                Me.Btn_保存.Enabled = True

                txt_患者名00.Focus()

            Case Keys.Escape : Me.Close()
        End Select
    End Sub

    '合計金額欄変更時
    Private Sub TextBox合計金額_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Skipped while ValueChanged fills the controls, because the G_ totals are only partly
        ' computed at that point.
        If データ表示FLG = 1 Then Exit Sub

        Dim 保険 As Decimal = 0
        Dim 保険外 As Decimal = 0
        Dim 合計金額 As Decimal = 0
        Dim 改行金額1 As Integer = 0
        Dim 改行金額2 As Integer = 0
        Dim 改行金額3 As Integer = 0

        ' Visible rows are summed from the controls; text that does not parse adds 0, because
        ' TryParse sets its result to 0 on failure.
        For i As Integer = 0 To z行数 - 1
            Integer.TryParse(Ctrl_保険(i).Text.Replace(",", ""), 改行金額1)
            Integer.TryParse(Ctrl_保険外(i).Text.Replace(",", ""), 改行金額2)
            Integer.TryParse(Ctrl_合計金額(i).Text.Replace(",", ""), 改行金額3)

            保険 += 改行金額1
            保険外 += 改行金額2
            合計金額 += 改行金額3
        Next

        ' Adds the off-page totals: if G_保険 is 10,000 and the visible rows hold 1,200 and 800, the
        ' label shows 12,000.
        Me.lbl_G保険.Text = FormatNumber(保険 + G_保険, 0, TriState.UseDefault, TriState.UseDefault, TriState.True)
        Me.lbl_G保険外.Text = FormatNumber(保険外 + G_保険外, 0, TriState.UseDefault, TriState.UseDefault, TriState.True)
        Me.lbl_G合計金額.Text = FormatNumber(合計金額 + G_合計金額, 0, TriState.UseDefault, TriState.UseDefault, TriState.True)

    End Sub

    Private Sub 明細格納()

        For No As Integer = 0 To z行数 - 1
            ' On-screen row No maps to slot No + VScrollBar.Value, so this must run while the
            ' scroll value still matches the page being shown.
            With Mデータ(No + VScrollBar.Value)

                .患者名 = Ctrl_患者名(No).Text.Trim
                .保険種別 = Ctrl_保険種別(No).Text
                .給付割合 = Ctrl_給付割合(No).Text.Trim
                .備考 = Ctrl_備考(No).Text.Trim
                .患者ID = Ctrl_患者ID(No).Text

                If String.IsNullOrEmpty(Ctrl_保険(No).Text.Trim) Then
                    .保険 = ""
                Else
                    ' Regroups the amount, so "1234" becomes "1,234"; an empty box is stored as
                    ' empty, not as 0.
                    .保険 = FormatNumber(Ctrl_保険(No).Text.Replace(",", ""), 0, TriState.UseDefault, TriState.UseDefault, TriState.True)
                End If

                If String.IsNullOrEmpty(Ctrl_保険外(No).Text.Trim) Then
                    .保険外 = ""
                Else
                    .保険外 = FormatNumber(Ctrl_保険外(No).Text.Replace(",", ""), 0, TriState.UseDefault, TriState.UseDefault, TriState.True)
                End If

                ' The total is copied as displayed, without regrouping.
                .合計金額 = Ctrl_合計金額(No).Text
            End With
        Next
    End Sub

    Private Sub VScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar.Scroll
        ' WinForms raises Scroll before applying the new value, so the page still on screen is
        ' stored to its own slots before ValueChanged redraws; EndScroll, which arrives after the
        ' movement, is skipped.
        If e.Type <> Windows.Forms.ScrollEventType.EndScroll Then
            明細格納()
        End If
    End Sub

    '縦スクロールバーイベント
    Private Sub VScrollBar_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VScrollBar.ValueChanged

        データ表示FLG = 1

        '全てのコントロールをクリアする
        For No As Integer = 0 To z行数 - 1
            ' All on-page controls are blanked first so that empty fields of the new page do not
            ' show values left from the previous page.
            Ctrl_患者名(No).Text = ""
            Ctrl_保険種別(No).SelectedIndex = -1
            Ctrl_給付割合(No).Text = ""
            Ctrl_保険(No).Text = ""
            Ctrl_保険外(No).Text = ""
            Ctrl_合計金額(No).Text = ""
            Ctrl_備考(No).Text = ""
            Ctrl_患者ID(No).Text = ""
        Next

        Dim 改行金額1 As Integer = 0
        Dim 改行金額2 As Integer = 0
        Dim 改行金額3 As Integer = 0

        ' The G_ totals are first summed over all rows and then reduced by the visible page's
        ' rows, leaving the off-page totals.
        G_保険 = 0
        G_保険外 = 0
        G_合計金額 = 0

        'グループ表示（表示外のデータ）
        For i As Integer = 0 To Mデータ.Length - 1
            With Mデータ(i)

                ' An empty or unparsable amount gives 0 from TryParse, so blank slots add nothing.
                Integer.TryParse(.保険.Replace(",", ""), 改行金額1)
                Integer.TryParse(.保険外.Replace(",", ""), 改行金額2)
                Integer.TryParse(.合計金額.Replace(",", ""), 改行金額3)

                G_保険 += 改行金額1
                G_保険外 += 改行金額2
                G_合計金額 += 改行金額3

            End With
        Next

        '明細表示（当ページ分のデータ）
        For No As Integer = 0 To z行数 - 1
            ' Row labels show the 1-based absolute index: offset 15 and on-screen row 0 give 16.
            Ctrl_行(No).Text = No + VScrollBar.Value + 1
            With Mデータ(No + VScrollBar.Value)

                Ctrl_患者名(No).Text = .患者名
                Ctrl_保険種別(No).Text = .保険種別
                Ctrl_給付割合(No).Text = .給付割合
                ' A stored "0" is left blank on screen rather than shown.
                If .保険 <> "0" Then Ctrl_保険(No).Text = .保険
                If .保険外 <> "0" Then Ctrl_保険外(No).Text = .保険外
                Ctrl_合計金額(No).Text = .合計金額
                Ctrl_給付割合(No).Text = .給付割合
                Ctrl_備考(No).Text = .備考
                Ctrl_患者ID(No).Text = .患者ID

                'グループ再表示
                Integer.TryParse(.保険.Replace(",", ""), 改行金額1)

                Integer.TryParse(.保険外.Replace(",", ""), 改行金額2)
                Integer.TryParse(.合計金額.Replace(",", ""), 改行金額3)

                ' For example, if all rows hold 50,000 of 保険 and this page holds 8,000, G_保険 ends
                ' at 42,000.
                G_保険 -= 改行金額1
                G_保険外 -= 改行金額2
                G_合計金額 -= 改行金額3

            End With

        Next

        ' Refocuses the control that had focus before the redraw and reapplies its row highlight;
        ' a name beginning with "txt_保険" also gets TextBox数値_Enter.
        If w_ActiveCtl IsNot Nothing Then
            w_ActiveCtl.Focus()
            If w_ActiveCtl.Name.Substring(0, 6) = "txt_保険" Then TextBox数値_Enter(w_ActiveCtl, Nothing)
            TextBox_Enter行(w_ActiveCtl, Nothing)
        End If

        データ表示FLG = 0
    End Sub

    'コントロールGotFoucs時
    Private Sub TextBox_Enter(ByVal Sender As Object, ByVal e As System.EventArgs)
        ' Remembers the control so that a page redraw can give focus back to it.
        w_ActiveCtl = Sender
        Sender.BackColor = Color.Khaki

        ' Applies only to the exact TextBox type; with IME disabled the text is selected so that
        ' typing replaces it, and otherwise the caret goes to the end.
        If Sender.GetType Is GetType(TextBox) Then
            If Sender.IMEMode = ImeMode.Disable Then
                Sender.SelectAll()
            Else
                Sender.SelectionStart = Sender.Text.Length
            End If
        End If
    End Sub

    'コントロールLostFoucs時
    Private Sub TextBox_Leave(ByVal Sender As Object, ByVal e As System.EventArgs)
        Sender.BackColor = SystemColors.Window
    End Sub

    'コントロールGotFoucs時(行ごと)
    Private Sub TextBox_Enter行(ByVal Sender As Object, ByVal e As System.EventArgs)
        ' The row index is the last two characters of the control name, so txt_患者名00 gives 0; it
        ' is the on-screen row, not the Mデータ slot.
        w_ActiveCtl = Sender

        '行番号
        Dim No As Integer = Integer.Parse(Microsoft.VisualBasic.Right(Sender.Name, 2))

        '対応インデックスの行にフォーカス表示
        If Ctrl_患者名(No).ReadOnly = False Then
            ' The name box is highlighted only when it is editable.
            Ctrl_患者名(No).BackColor = Color.Khaki
        End If

        ' The type combo and patient ID controls keep their colour; only these cells mark the row.
        Ctrl_給付割合(No).BackColor = Color.Khaki
        Ctrl_保険(No).BackColor = Color.Khaki
        Ctrl_保険外(No).BackColor = Color.Khaki
        Ctrl_合計金額(No).BackColor = Color.Khaki
        Ctrl_備考(No).BackColor = Color.Khaki

        If Sender.GetType Is GetType(TextBox) Then
            If Sender.IMEMode = ImeMode.Disable Then
                Sender.SelectAll()
            Else
                Sender.SelectionStart = Sender.Text.Length
            End If
        End If
    End Sub

    'コントロールLostFoucs時(行ごと)
    Private Sub TextBox_Leave行(ByVal Sender As Object, ByVal e As System.EventArgs)
        ' Uses the same two-character suffix as TextBox_Enter行, so each control wired here needs a
        ' name ending in its two-digit row index.
        Dim No As Integer = Integer.Parse(Microsoft.VisualBasic.Right(Sender.Name, 2))

        '対応インデックスの行のフォーカス表示を解除
        If Ctrl_患者名(No).ReadOnly = False Then
            Ctrl_患者名(No).BackColor = SystemColors.Window
        End If

        Ctrl_給付割合(No).BackColor = SystemColors.Window
        Ctrl_保険(No).BackColor = SystemColors.Window
        Ctrl_保険外(No).BackColor = SystemColors.Window
        Ctrl_合計金額(No).BackColor = SystemColors.Window
        Ctrl_備考(No).BackColor = SystemColors.Window
    End Sub

    '数値フィールドのみ入力許可
    Private Sub TextBox数値_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Digits and control keys such as Backspace pass; any other key is dropped.
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    '数値フィールドのみ入力許可(-あり)
    Private Sub TextBox数値ﾏｲﾅｽ_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' A typed "-" is refused once the text already holds one; digits, control keys and a first
        ' "-" pass at any caret position.
        If DirectCast(sender, TextBox).Text.Contains("-") And e.KeyChar = "-"c Then
            e.Handled = True
        ElseIf Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) AndAlso e.KeyChar <> "-"c Then
            e.Handled = True
        End If
    End Sub

End Class
