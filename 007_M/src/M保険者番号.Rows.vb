' Edits a list of insurer-number records in a grid of 20 text-box rows that scrolls over an
' in-memory array, Mデータ, and saves that list by replacing the whole table. The scrollbar value is
' the index of the record shown in the top row, so on-screen row i shows record VScrollBar.Value +
' i. 明細格納 copies the boxes back into the array and VScrollBar_ValueChanged repaints the boxes from
' it, so every scroll, row insert, row delete and save first calls 明細格納, or typed edits are
' overwritten. F12 checks every row, then deletes and reinserts all rows in a single transaction.
Imports System.Data.OleDb

Partial Public Class M保険者番号
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Structureを定義
    ''' </summary>
    Private Structure MyResult
        ''' <summary>
        ''' One field per editable column of a grid row: code, name, municipality name and address.
        ''' </summary>
        Public CD As String
        Public 名称 As String
        Public 市町村名 As String
        Public 所在地 As String
    End Structure

#Region " Windows フォーム デザイナで生成されたコード "

#End Region

    ''' <summary>
    ''' Controlの配列にInitializeComponent済みのTextBoxを格納する。
    ''' </summary>
    Private Sub GetCtrlIndex()
        ' Twenty slots, indexes 0 to 19, for the 20 visible rows; slot i holds the control whose
        ' name ends in the two digits of i, and the handlers parse those digits back into the
        ' index.
        ReDim Ctrl_行(19)
        ReDim Ctrl_CD(19)
        ReDim Ctrl_名称(19)
        ReDim Ctrl_市町村名(19)
        ReDim Ctrl_所在地(19)

        Ctrl_行(0) = lbl_行00
        Ctrl_行(1) = lbl_行01
        Ctrl_行(2) = lbl_行02
        Ctrl_行(3) = lbl_行03
        Ctrl_行(4) = lbl_行04
        Ctrl_行(5) = lbl_行05
        Ctrl_行(6) = lbl_行06
        Ctrl_行(7) = lbl_行07
        Ctrl_行(8) = lbl_行08
        Ctrl_行(9) = lbl_行09
        Ctrl_行(10) = lbl_行10
        Ctrl_行(11) = lbl_行11
        Ctrl_行(12) = lbl_行12
        Ctrl_行(13) = lbl_行13
        Ctrl_行(14) = lbl_行14
        Ctrl_行(15) = lbl_行15
        Ctrl_行(16) = lbl_行16
        Ctrl_行(17) = lbl_行17
        Ctrl_行(18) = lbl_行18
        Ctrl_行(19) = lbl_行19

        Ctrl_CD(0) = txt_CD00
        Ctrl_CD(1) = txt_CD01
        Ctrl_CD(2) = txt_CD02
        Ctrl_CD(3) = txt_CD03
        Ctrl_CD(4) = txt_CD04
        Ctrl_CD(5) = txt_CD05
        Ctrl_CD(6) = txt_CD06
        Ctrl_CD(7) = txt_CD07
        Ctrl_CD(8) = txt_CD08
        Ctrl_CD(9) = txt_CD09
        Ctrl_CD(10) = txt_CD10
        Ctrl_CD(11) = txt_CD11
        Ctrl_CD(12) = txt_CD12
        Ctrl_CD(13) = txt_CD13
        Ctrl_CD(14) = txt_CD14
        Ctrl_CD(15) = txt_CD15
        Ctrl_CD(16) = txt_CD16
        Ctrl_CD(17) = txt_CD17
        Ctrl_CD(18) = txt_CD18
        Ctrl_CD(19) = txt_CD19

        Ctrl_名称(0) = txt_名称00
        Ctrl_名称(1) = txt_名称01
        Ctrl_名称(2) = txt_名称02
        Ctrl_名称(3) = txt_名称03
        Ctrl_名称(4) = txt_名称04
        Ctrl_名称(5) = txt_名称05
        Ctrl_名称(6) = txt_名称06
        Ctrl_名称(7) = txt_名称07
        Ctrl_名称(8) = txt_名称08
        Ctrl_名称(9) = txt_名称09
        Ctrl_名称(10) = txt_名称10
        Ctrl_名称(11) = txt_名称11
        Ctrl_名称(12) = txt_名称12
        Ctrl_名称(13) = txt_名称13
        Ctrl_名称(14) = txt_名称14
        Ctrl_名称(15) = txt_名称15
        Ctrl_名称(16) = txt_名称16
        Ctrl_名称(17) = txt_名称17
        Ctrl_名称(18) = txt_名称18
        Ctrl_名称(19) = txt_名称19

        Ctrl_市町村名(0) = txt_市町村名00
        Ctrl_市町村名(1) = txt_市町村名01
        Ctrl_市町村名(2) = txt_市町村名02
        Ctrl_市町村名(3) = txt_市町村名03
        Ctrl_市町村名(4) = txt_市町村名04
        Ctrl_市町村名(5) = txt_市町村名05
        Ctrl_市町村名(6) = txt_市町村名06
        Ctrl_市町村名(7) = txt_市町村名07
        Ctrl_市町村名(8) = txt_市町村名08
        Ctrl_市町村名(9) = txt_市町村名09
        Ctrl_市町村名(10) = txt_市町村名10
        Ctrl_市町村名(11) = txt_市町村名11
        Ctrl_市町村名(12) = txt_市町村名12
        Ctrl_市町村名(13) = txt_市町村名13
        Ctrl_市町村名(14) = txt_市町村名14
        Ctrl_市町村名(15) = txt_市町村名15
        Ctrl_市町村名(16) = txt_市町村名16
        Ctrl_市町村名(17) = txt_市町村名17
        Ctrl_市町村名(18) = txt_市町村名18
        Ctrl_市町村名(19) = txt_市町村名19

        Ctrl_所在地(0) = txt_所在地00
        Ctrl_所在地(1) = txt_所在地01
        Ctrl_所在地(2) = txt_所在地02
        Ctrl_所在地(3) = txt_所在地03
        Ctrl_所在地(4) = txt_所在地04
        Ctrl_所在地(5) = txt_所在地05
        Ctrl_所在地(6) = txt_所在地06
        Ctrl_所在地(7) = txt_所在地07
        Ctrl_所在地(8) = txt_所在地08
        Ctrl_所在地(9) = txt_所在地09
        Ctrl_所在地(10) = txt_所在地10
        Ctrl_所在地(11) = txt_所在地11
        Ctrl_所在地(12) = txt_所在地12
        Ctrl_所在地(13) = txt_所在地13
        Ctrl_所在地(14) = txt_所在地14
        Ctrl_所在地(15) = txt_所在地15
        Ctrl_所在地(16) = txt_所在地16
        Ctrl_所在地(17) = txt_所在地17
        Ctrl_所在地(18) = txt_所在地18
        Ctrl_所在地(19) = txt_所在地19

    End Sub

    ''' <summary>
    ''' [ESC]終了処理
    ''' </summary>
    Private Sub Btn_ESC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ESC.Click
        ' Answering No leaves the form open without any change.
        If (System.Windows.Forms.MessageBox.Show("終了しますが、よろしいですか？", Me.Text, System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question) = Windows.Forms.DialogResult.No) Then
            Exit Sub
        End If

        Me.Close()
    End Sub

    ''' <summary>
    ''' [F12]保存
    ''' </summary>
    Private Sub Btn_F12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_F12.Click
        Dim iPos As Integer
        Dim iTop As Integer

        ' Answering No returns before anything is copied or written.
        If (System.Windows.Forms.MessageBox.Show("データ保存しますが、よろしいですか？", "保存", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question) = Windows.Forms.DialogResult.No) Then
            Exit Sub
        End If

        '変更された値を一時変数へコピー
        明細格納()

        ' A row counts as in use when its code, name or address is non-blank. The first in-use row
        ' that fails a check shows its 1-based row number, scrolls to it, focuses its code box and
        ' stops the save.
        For intr As Integer = 0 To 499
            '値が入っている行だけ
            With Mデータ(intr)
                If Not String.IsNullOrEmpty(.CD.Trim()) OrElse _
                    Not String.IsNullOrEmpty(.名称.Trim()) OrElse _
                    Not String.IsNullOrEmpty(.所在地.Trim()) Then

                    '[保険者番号]
                    If (String.IsNullOrEmpty(.CD.Trim())) Then
                        Call System.Windows.Forms.MessageBox.Show("[保険者番号]を確認してください。(" & CStr(intr + 1) & "行目)", "エラー", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)

                        ' Works out the page holding the bad row and its slot on that page, e.g.
                        ' row index 47 gives iTop 40 and iPos 7.
                        If intr <= 19 Then
                            VScrollBar.Value = 0
                            iPos = intr
                        Else
                            iTop = CInt(Int(intr / 20) * 20)
                            VScrollBar.Value = iTop
                            iPos = intr - iTop
                        End If
                        Ctrl_CD(iPos).Focus()        '---↑フォーカス設定
                        Ctrl_CD(iPos).SelectAll()    '---(全選択状態で)

                        Exit Sub
                    End If

                    '[保険者名称]
                    If (String.IsNullOrEmpty(.名称.Trim())) Then
                        Call System.Windows.Forms.MessageBox.Show("[保険者名]を確認してください。(" & CStr(intr + 1) & "行目)", "エラー", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)

                        If intr <= 19 Then
                            VScrollBar.Value = 0
                            iPos = intr
                        Else
                            iTop = CInt(Int(intr / 20) * 20)
                            VScrollBar.Value = iTop
                            iPos = intr - iTop
                        End If
                        Ctrl_CD(iPos).Focus()        '---↑フォーカス設定
                        Ctrl_CD(iPos).SelectAll()    '---(全選択状態で)

                        Exit Sub
                    End If

                    '[市町村名]
                    If (String.IsNullOrEmpty(.市町村名.Trim())) Then
                        Call System.Windows.Forms.MessageBox.Show("[市町村名]を確認してください。(" & CStr(intr + 1) & "行目)", "エラー", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)

                        If intr <= 19 Then
                            VScrollBar.Value = 0
                            iPos = intr
                        Else
                            iTop = CInt(Int(intr / 20) * 20)
                            VScrollBar.Value = iTop
                            iPos = intr - iTop
                        End If
                        Ctrl_CD(iPos).Focus()        '---↑フォーカス設定
                        Ctrl_CD(iPos).SelectAll()    '---(全選択状態で)

                        Exit Sub
                    End If

                    ' Compares only with earlier rows, so the message names the first earlier
                    ' match; blank earlier rows cannot match, because the current code was already
                    ' checked as non-blank.
                    For iRow As Integer = 0 To intr - 1
                        If .CD = Mデータ(iRow).CD Then
                            Call System.Windows.Forms.MessageBox.Show("[保険者番号]が重複しています。確認してください。" & vbCrLf & _
                                                                       "（" & CStr(iRow + 1) & "行目 － " & CStr(intr + 1) & "行目）" _
                                    , "エラー", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)

                            If intr <= 19 Then
                                VScrollBar.Value = 0
                                iPos = intr
                            Else
                                iTop = CInt(Int(intr / 20) * 20)
                                VScrollBar.Value = iTop
                                iPos = intr - iTop
                            End If
                            Ctrl_CD(iPos).Focus()
                            Ctrl_CD(iPos).SelectAll()

                            Exit Sub
                        End If
                    Next

                End If
            End With
        Next
        ' DoEvents lets the status text paint before the database work, which blocks the UI
        ' thread.
        StatusBarLabel.Text = "保険者番号データ 保存中..."
        Application.DoEvents()

        Try
            ' The delete and all inserts share one transaction, so a failure part way rolls back
            ' to the table as it was before.
            OLETxn = Cnn.BeginTransaction()
            Cmd.Transaction = OLETxn

            ' The save is a full replace: every existing row is removed, then the rows held in
            ' memory are inserted.
            Cmd.CommandText = "DELETE FROM [M_保険者番号（後期高齢者）]"
            Cmd.ExecuteNonQuery()

            ' OleDb binds parameters by the order in which they are added, so the Add order below
            ' must match the column order of the VALUES list.
            Cmd.CommandText = "INSERT INTO [M_保険者番号（後期高齢者）] VALUES(@CD,@名称,@市町村名,@所在地)"
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@CD", OleDbType.VarChar)
            Cmd.Parameters.Add("@名称", OleDbType.VarChar)
            Cmd.Parameters.Add("@市町村名", OleDbType.VarChar)
            Cmd.Parameters.Add("@所在地", OleDbType.VarChar)

            For intr As Integer = 0 To 499
                '値が入っている行だけ
                With Mデータ(intr)
                    ' Rows with a blank code are not written.
                    If Not String.IsNullOrEmpty(.CD.Trim()) Then
                        Cmd.Parameters("@CD").Value = .CD.Trim()
                        Cmd.Parameters("@名称").Value = .名称.Trim()
                        Cmd.Parameters("@市町村名").Value = .市町村名.Trim()
                        Cmd.Parameters("@所在地").Value = .所在地.Trim()

                        Cmd.ExecuteNonQuery()
                    End If
                End With
            Next intr

            OLETxn.Commit()
        Catch ex As Exception

            ' The transaction is checked for Nothing because the failure may come before or during
            ' BeginTransaction.
            If Not OLETxn Is Nothing Then
                OLETxn.Rollback()
            End If
            StatusBarLabel.Text = ""

            Call System.Windows.Forms.MessageBox.Show("エラーが発生しました。保存処理を中断します。" & vbCrLf & _
                    ex.Message, "保存エラー", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            Err.Clear()

            Exit Sub
        End Try

        StatusBarLabel.Text = ""
        Call System.Windows.Forms.MessageBox.Show("保存が完了しました。", "保険者番号", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)

        ' The form closes only after a successful commit; on error it stays open with the edits
        ' still in memory.
        Me.Close()

    End Sub

    ''' <summary>
    ''' [Ins]行挿入
    ''' </summary>
    Private Sub Btn_行挿入_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_行挿入.Click
        Dim pos As Integer

        '変更された値を一時変数へコピー
        明細格納()

        ' The row comes from the last two characters of the active control's name, e.g. "txt_名称07"
        ' gives 7, so focus must be in a row box.
        pos = Integer.Parse(Microsoft.VisualBasic.Right(Me.ActiveControl.Name, 2))

        'ｶﾚﾝﾄ行に空行を追加
        Array.Copy(Mデータ, VScrollBar.Value + pos, Mデータ, VScrollBar.Value + pos + 1, Mデータ.Length - VScrollBar.Value - pos - 1)
        ' The copy above moves each record from the current one onward down one slot and drops the
        ' last record of the array; the current slot is then blanked. For example, with the scroll
        ' value 40 and row 3, record 43 becomes empty and the old record 43 moves to 44.
        Mデータ(VScrollBar.Value + pos).CD = ""
        Mデータ(VScrollBar.Value + pos).名称 = ""
        Mデータ(VScrollBar.Value + pos).市町村名 = ""
        Mデータ(VScrollBar.Value + pos).所在地 = ""

        ' Called directly because the scroll value has not changed, so the event would not fire to
        ' repaint the boxes.
        VScrollBar_ValueChanged(VScrollBar, e)
        Me.ActiveControl.Focus()        '---↑フォーカス設定
    End Sub


    ''' <summary>
    ''' [Del]行削除
    ''' </summary>
    Private Sub Btn_行削除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_行削除.Click
        Dim pos As Integer


        ' The default button is No, so pressing Enter does not delete.
        If (System.Windows.Forms.MessageBox.Show("行削除しますが、よろしいですか？", "行削除", System.Windows.Forms.MessageBoxButtons.YesNo, _
                                                 System.Windows.Forms.MessageBoxIcon.Question, System.Windows.Forms.MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No) Then
            Me.ActiveControl.Focus()        '---↑フォーカス設定
            Exit Sub
        End If

        '変更された値を一時変数へコピー
        明細格納()

        ' Same rule as insert: the active control's name must end in the two-digit row index.
        pos = Integer.Parse(Microsoft.VisualBasic.Right(Me.ActiveControl.Name, 2))

        '荒技ですが、次行に移動しています。
        Array.Copy(Mデータ, VScrollBar.Value + pos + 1, Mデータ, VScrollBar.Value + pos, Mデータ.Length - VScrollBar.Value - pos - 1)
        ' After the records are shifted up one slot, the last slot still holds its old value, so
        ' it is blanked to give an empty row at the end.
        Mデータ(Mデータ.Length - 1).CD = ""
        Mデータ(Mデータ.Length - 1).名称 = ""
        Mデータ(Mデータ.Length - 1).市町村名 = ""
        Mデータ(Mデータ.Length - 1).所在地 = ""

        ' Repaints because the scroll value did not change.
        VScrollBar_ValueChanged(VScrollBar, e)
        Me.ActiveControl.Focus()        '---↑フォーカス設定
    End Sub

    ''' <summary>
    ''' 現在のコントロールの値を変数へコピー（スクロール前に呼び出し）
    ''' </summary>
    Private Sub 明細格納()

        Dim iRow As Integer

        ' Writes the 20 boxes into records VScrollBar.Value to VScrollBar.Value+19. It must run
        ' while the scroll value still points at the page on screen, because a repaint after the
        ' value changes overwrites the boxes.
        For iRow = 0 To 19
            With Mデータ(VScrollBar.Value + iRow)
                .CD = Ctrl_CD(iRow).Text.Trim()
                .名称 = Ctrl_名称(iRow).Text.Trim()
                .市町村名 = Ctrl_市町村名(iRow).Text.Trim()
                .所在地 = Ctrl_所在地(iRow).Text.Trim()
            End With
        Next

    End Sub

    ''' <summary>
    ''' スクロール処理（スクロールバー変更後に呼び出し）
    ''' </summary>
    Private Sub VScrollBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VScrollBar.ValueChanged
        Dim iRow As Integer

        '一度クリア
        For iRow = 0 To 19
            ' Each box is cleared before it is refilled from the array.
            Ctrl_CD(iRow).Text = ""
            Ctrl_名称(iRow).Text = ""
            Ctrl_市町村名(iRow).Text = ""
            Ctrl_所在地(iRow).Text = ""
        Next

        ' Row labels are 1-based record numbers, e.g. with the scroll value 40 the top label shows
        ' 41.
        For iRow = 0 To 19
            '行表示
            Ctrl_行(iRow).Text = CStr(iRow + VScrollBar.Value + 1)

            With Mデータ(iRow + VScrollBar.Value)
                Ctrl_CD(iRow).Text = .CD
                Ctrl_名称(iRow).Text = .名称
                Ctrl_市町村名(iRow).Text = .市町村名
                Ctrl_所在地(iRow).Text = .所在地
            End With
        Next

    End Sub

    ''' <summary>
    ''' Scroll処理（スクロールバーを動かした時）
    ''' </summary>
    Private Sub VScrollBar_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar.Scroll
        '変更されたデータをコピー
        明細格納()
    End Sub

    ''' <summary>
    ''' 「Enter」時の処理
    ''' </summary>
    Private Sub TextBox_Enter(ByVal Sender As System.Object, ByVal e As System.EventArgs)
        ' Sender is late-bound, so any control with BackColor works here.
        Sender.BackColor = 選択BackColor
        ' The exact-type test selects text only in plain TextBox controls; subclasses are skipped.
        If Sender.GetType Is GetType(System.Windows.Forms.TextBox) Then
            Sender.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' 「Leave」時の処理
    ''' </summary>
    Private Sub TextBox_Leave(ByVal Sender As System.Object, ByVal e As System.EventArgs)
        ' Restores the default window color that Enter replaced.
        Sender.BackColor = System.Drawing.SystemColors.Window
    End Sub

    ''' <summary>
    ''' 数値入力チェック
    ''' </summary>
    Private Sub TextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Lets digits and control characters such as Backspace through; every other key is
        ' discarded.
        If Char.IsDigit(e.KeyChar) = True Or Char.IsControl(e.KeyChar) = True Then
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' 上下カーソルキー押下時フォーカス移動
    ''' </summary>
    Private Sub TextBox_KeyDown(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim iRow As Integer
        Dim TextBoxes As Object = Nothing

        ' Only Up and Down are handled; other keys pass through unchanged.
        If e.KeyCode = Windows.Forms.Keys.Up OrElse e.KeyCode = Windows.Forms.Keys.Down Then
            ' The two-digit suffix gives the visible row; dropping it below gives the column
            ' prefix that picks the control array.
            iRow = Integer.Parse(Microsoft.VisualBasic.Right(Sender.Name, 2))

            Select Case Mid(Sender.Name, 1, Len(Sender.Name) - 2)
                Case "txt_CD"
                    TextBoxes = Ctrl_CD
                Case "txt_名称"
                    TextBoxes = Ctrl_名称
                Case "txt_市町村名"
                    TextBoxes = Ctrl_市町村名
                Case "txt_所在地"
                    TextBoxes = Ctrl_所在地
            End Select

            Select Case e.KeyCode
                Case Windows.Forms.Keys.Up
                    ' At the top row, focus stays on row 0 and the records scroll down by one, so
                    ' the previous record comes into view; edits are saved before the scroll value
                    ' changes.
                    If iRow = 0 Then
                        TextBoxes(0).Focus()
                        If VScrollBar.Value > 0 Then
                            明細格納()
                            VScrollBar.Value -= 1
                        End If
                    Else
                        TextBoxes(iRow - 1).Focus()
                    End If
                Case Windows.Forms.Keys.Down
                    If iRow = 19 Then
                        TextBoxes(19).Focus()
                        ' At the bottom row, the view scrolls by one record while the scroll value
                        ' is below Maximum - 19.
                        If VScrollBar.Value < VScrollBar.Maximum - 19 Then
                            明細格納()
                            VScrollBar.Value += 1
                        End If
                    Else
                        TextBoxes(iRow + 1).Focus()
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Limits the length of the name, municipality and address boxes by Shift_JIS byte count rather
    ''' than by character count.
    ''' </summary>
    Private Sub TextBox_TextChanged(ByVal Sender As System.Object, ByVal e As System.EventArgs)
        Dim maxByteCount As Integer
        Dim byteCount As Integer

        ' The limit is picked by the control-name prefix: name 30 bytes, municipality 20 bytes,
        ' address 80 bytes.
        Select Case Mid(Sender.Name, 1, Len(Sender.Name) - 2)
            Case "txt_名称"
                maxByteCount = 30
            Case "txt_市町村名"
                maxByteCount = 20
            Case "txt_所在地"
                maxByteCount = 80
        End Select

        ' Code page 932 is Shift_JIS, where a full-width character takes 2 bytes, so 16 full-width
        ' characters count as 32 bytes.
        byteCount = System.Text.Encoding.GetEncoding(932).GetByteCount(Sender.Text)
        If maxByteCount < byteCount Then
            Dim cutText As String = Sender.Text
            ' Drops one character at a time from the end until the text fits, e.g. 16 full-width
            ' characters in the name box become 15, which is 30 bytes.
            Do While System.Text.Encoding.GetEncoding(932).GetByteCount(cutText) > maxByteCount
                cutText = cutText.Substring(0, cutText.Length - 1)
            Loop
            Sender.Text = cutText
            ' Assigning Text above triggers this handler again, but the text then fits, so it
            ' makes no further change.
            Sender.SelectionStart = maxByteCount
        End If
    End Sub
End Class
