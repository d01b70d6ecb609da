' Shows patient records from the form-level array Mデータ twenty at a time and lets the user mark,
' for each record that has 不正 text, whether it is allowed (許可). The row window starts at
' Mデータ(VScrollBar.Value); GetCtrlIndex maps the designer controls into arrays 0–19, and the
' handlers find their row from the last two characters of the sender's name. 明細格納 copies the
' visible checkboxes back into Mデータ, so it must run before VScrollBar.Value changes, because
' VScrollBar_ValueChanged redraws every row from Mデータ. Btn_F12_Click then writes the 許可 flags and
' deletes treatment rows for records left unallowed, all in one OleDb transaction on the shared
' Cnn/Cmd/OLETxn.
Imports System.Data.OleDb

Partial Public Class 要加療期間確認
    Inherits System.Windows.Forms.Form

#Region "構造体"
    ''' <summary>
    ''' Per-patient record layout. The grid reads ID through 不正 plus 頻回FLG, and 許可 holds 1 for
    ''' allowed and 0 otherwise. 生年月日 and the 計算 fields are not read in this file.
    ''' </summary>
    Private Structure MyResult
        Dim ID As String
        Dim 患者名 As String
        Dim 前回交付 As String
        Dim 月平均 As String
        ''' <summary>
        ''' A 頻回 of 0 is shown as a blank cell unless 頻回FLG is 0, in which case the cell shows "-".
        ''' </summary>
        Dim 頻回 As Integer
        Dim 期間S As String
        Dim 期間E As String
        Dim 不正 As String
        Dim 許可 As Integer

        Dim 生年月日 As String
        Dim 計算開始月 As String
        Dim 計算終了月 As String
        Dim 計算月数 As Integer
        Dim 計算日数 As Integer
        Dim 頻回FLG As Integer
    End Structure
#End Region

#Region "コントロールの配列化 GetCtrlIndex"
    ''' <summary>
    ''' ReDim (19) gives 20 slots, 0–19, and slot n holds the control whose name ends in the two
    ''' digits of n. Every handler below depends on that: it parses the name suffix and uses it as
    ''' the index. So this must run before any row handler or VScrollBar_ValueChanged fires.
    ''' </summary>
    Private Sub GetCtrlIndex()

        ReDim Ctrl_行(19)
        ReDim Ctrl_ID(19)
        ReDim Ctrl_患者名(19)
        ReDim Ctrl_前回交付(19)
        ReDim Ctrl_月平均(19)
        ReDim Ctrl_頻回(19)
        ReDim Ctrl_期間S(19)
        ReDim Ctrl_期間E(19)
        ReDim Ctrl_不正(19)
        ReDim Ctrl_許可(19)
        ReDim Ctrl_許可lbl(19)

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

        Ctrl_ID(0) = lbl_患者ID00
        Ctrl_ID(1) = lbl_患者ID01
        Ctrl_ID(2) = lbl_患者ID02
        Ctrl_ID(3) = lbl_患者ID03
        Ctrl_ID(4) = lbl_患者ID04
        Ctrl_ID(5) = lbl_患者ID05
        Ctrl_ID(6) = lbl_患者ID06
        Ctrl_ID(7) = lbl_患者ID07
        Ctrl_ID(8) = lbl_患者ID08
        Ctrl_ID(9) = lbl_患者ID09
        Ctrl_ID(10) = lbl_患者ID10
        Ctrl_ID(11) = lbl_患者ID11
        Ctrl_ID(12) = lbl_患者ID12
        Ctrl_ID(13) = lbl_患者ID13
        Ctrl_ID(14) = lbl_患者ID14
        Ctrl_ID(15) = lbl_患者ID15
        Ctrl_ID(16) = lbl_患者ID16
        Ctrl_ID(17) = lbl_患者ID17
        Ctrl_ID(18) = lbl_患者ID18
        Ctrl_ID(19) = lbl_患者ID19

        Ctrl_患者名(0) = lbl_患者名00
        Ctrl_患者名(1) = lbl_患者名01
        Ctrl_患者名(2) = lbl_患者名02
        Ctrl_患者名(3) = lbl_患者名03
        Ctrl_患者名(4) = lbl_患者名04
        Ctrl_患者名(5) = lbl_患者名05
        Ctrl_患者名(6) = lbl_患者名06
        Ctrl_患者名(7) = lbl_患者名07
        Ctrl_患者名(8) = lbl_患者名08
        Ctrl_患者名(9) = lbl_患者名09
        Ctrl_患者名(10) = lbl_患者名10
        Ctrl_患者名(11) = lbl_患者名11
        Ctrl_患者名(12) = lbl_患者名12
        Ctrl_患者名(13) = lbl_患者名13
        Ctrl_患者名(14) = lbl_患者名14
        Ctrl_患者名(15) = lbl_患者名15
        Ctrl_患者名(16) = lbl_患者名16
        Ctrl_患者名(17) = lbl_患者名17
        Ctrl_患者名(18) = lbl_患者名18
        Ctrl_患者名(19) = lbl_患者名19

        Ctrl_前回交付(0) = lbl_前回交付00
        Ctrl_前回交付(1) = lbl_前回交付01
        Ctrl_前回交付(2) = lbl_前回交付02
        Ctrl_前回交付(3) = lbl_前回交付03
        Ctrl_前回交付(4) = lbl_前回交付04
        Ctrl_前回交付(5) = lbl_前回交付05
        Ctrl_前回交付(6) = lbl_前回交付06
        Ctrl_前回交付(7) = lbl_前回交付07
        Ctrl_前回交付(8) = lbl_前回交付08
        Ctrl_前回交付(9) = lbl_前回交付09
        Ctrl_前回交付(10) = lbl_前回交付10
        Ctrl_前回交付(11) = lbl_前回交付11
        Ctrl_前回交付(12) = lbl_前回交付12
        Ctrl_前回交付(13) = lbl_前回交付13
        Ctrl_前回交付(14) = lbl_前回交付14
        Ctrl_前回交付(15) = lbl_前回交付15
        Ctrl_前回交付(16) = lbl_前回交付16
        Ctrl_前回交付(17) = lbl_前回交付17
        Ctrl_前回交付(18) = lbl_前回交付18
        Ctrl_前回交付(19) = lbl_前回交付19

        Ctrl_月平均(0) = lbl_月平均00
        Ctrl_月平均(1) = lbl_月平均01
        Ctrl_月平均(2) = lbl_月平均02
        Ctrl_月平均(3) = lbl_月平均03
        Ctrl_月平均(4) = lbl_月平均04
        Ctrl_月平均(5) = lbl_月平均05
        Ctrl_月平均(6) = lbl_月平均06
        Ctrl_月平均(7) = lbl_月平均07
        Ctrl_月平均(8) = lbl_月平均08
        Ctrl_月平均(9) = lbl_月平均09
        Ctrl_月平均(10) = lbl_月平均10
        Ctrl_月平均(11) = lbl_月平均11
        Ctrl_月平均(12) = lbl_月平均12
        Ctrl_月平均(13) = lbl_月平均13
        Ctrl_月平均(14) = lbl_月平均14
        Ctrl_月平均(15) = lbl_月平均15
        Ctrl_月平均(16) = lbl_月平均16
        Ctrl_月平均(17) = lbl_月平均17
        Ctrl_月平均(18) = lbl_月平均18
        Ctrl_月平均(19) = lbl_月平均19

        Ctrl_頻回(0) = lbl_頻回00
        Ctrl_頻回(1) = lbl_頻回01
        Ctrl_頻回(2) = lbl_頻回02
        Ctrl_頻回(3) = lbl_頻回03
        Ctrl_頻回(4) = lbl_頻回04
        Ctrl_頻回(5) = lbl_頻回05
        Ctrl_頻回(6) = lbl_頻回06
        Ctrl_頻回(7) = lbl_頻回07
        Ctrl_頻回(8) = lbl_頻回08
        Ctrl_頻回(9) = lbl_頻回09
        Ctrl_頻回(10) = lbl_頻回10
        Ctrl_頻回(11) = lbl_頻回11
        Ctrl_頻回(12) = lbl_頻回12
        Ctrl_頻回(13) = lbl_頻回13
        Ctrl_頻回(14) = lbl_頻回14
        Ctrl_頻回(15) = lbl_頻回15
        Ctrl_頻回(16) = lbl_頻回16
        Ctrl_頻回(17) = lbl_頻回17
        Ctrl_頻回(18) = lbl_頻回18
        Ctrl_頻回(19) = lbl_頻回19

        Ctrl_期間S(0) = lbl_期間S00
        Ctrl_期間S(1) = lbl_期間S01
        Ctrl_期間S(2) = lbl_期間S02
        Ctrl_期間S(3) = lbl_期間S03
        Ctrl_期間S(4) = lbl_期間S04
        Ctrl_期間S(5) = lbl_期間S05
        Ctrl_期間S(6) = lbl_期間S06
        Ctrl_期間S(7) = lbl_期間S07
        Ctrl_期間S(8) = lbl_期間S08
        Ctrl_期間S(9) = lbl_期間S09
        Ctrl_期間S(10) = lbl_期間S10
        Ctrl_期間S(11) = lbl_期間S11
        Ctrl_期間S(12) = lbl_期間S12
        Ctrl_期間S(13) = lbl_期間S13
        Ctrl_期間S(14) = lbl_期間S14
        Ctrl_期間S(15) = lbl_期間S15
        Ctrl_期間S(16) = lbl_期間S16
        Ctrl_期間S(17) = lbl_期間S17
        Ctrl_期間S(18) = lbl_期間S18
        Ctrl_期間S(19) = lbl_期間S19

        Ctrl_期間E(0) = lbl_期間E00
        Ctrl_期間E(1) = lbl_期間E01
        Ctrl_期間E(2) = lbl_期間E02
        Ctrl_期間E(3) = lbl_期間E03
        Ctrl_期間E(4) = lbl_期間E04
        Ctrl_期間E(5) = lbl_期間E05
        Ctrl_期間E(6) = lbl_期間E06
        Ctrl_期間E(7) = lbl_期間E07
        Ctrl_期間E(8) = lbl_期間E08
        Ctrl_期間E(9) = lbl_期間E09
        Ctrl_期間E(10) = lbl_期間E10
        Ctrl_期間E(11) = lbl_期間E11
        Ctrl_期間E(12) = lbl_期間E12
        Ctrl_期間E(13) = lbl_期間E13
        Ctrl_期間E(14) = lbl_期間E14
        Ctrl_期間E(15) = lbl_期間E15
        Ctrl_期間E(16) = lbl_期間E16
        Ctrl_期間E(17) = lbl_期間E17
        Ctrl_期間E(18) = lbl_期間E18
        Ctrl_期間E(19) = lbl_期間E19

        Ctrl_不正(0) = lbl_不正00
        Ctrl_不正(1) = lbl_不正01
        Ctrl_不正(2) = lbl_不正02
        Ctrl_不正(3) = lbl_不正03
        Ctrl_不正(4) = lbl_不正04
        Ctrl_不正(5) = lbl_不正05
        Ctrl_不正(6) = lbl_不正06
        Ctrl_不正(7) = lbl_不正07
        Ctrl_不正(8) = lbl_不正08
        Ctrl_不正(9) = lbl_不正09
        Ctrl_不正(10) = lbl_不正10
        Ctrl_不正(11) = lbl_不正11
        Ctrl_不正(12) = lbl_不正12
        Ctrl_不正(13) = lbl_不正13
        Ctrl_不正(14) = lbl_不正14
        Ctrl_不正(15) = lbl_不正15
        Ctrl_不正(16) = lbl_不正16
        Ctrl_不正(17) = lbl_不正17
        Ctrl_不正(18) = lbl_不正18
        Ctrl_不正(19) = lbl_不正19

        Ctrl_許可(0) = ckb_許可00
        Ctrl_許可(1) = ckb_許可01
        Ctrl_許可(2) = ckb_許可02
        Ctrl_許可(3) = ckb_許可03
        Ctrl_許可(4) = ckb_許可04
        Ctrl_許可(5) = ckb_許可05
        Ctrl_許可(6) = ckb_許可06
        Ctrl_許可(7) = ckb_許可07
        Ctrl_許可(8) = ckb_許可08
        Ctrl_許可(9) = ckb_許可09
        Ctrl_許可(10) = ckb_許可10
        Ctrl_許可(11) = ckb_許可11
        Ctrl_許可(12) = ckb_許可12
        Ctrl_許可(13) = ckb_許可13
        Ctrl_許可(14) = ckb_許可14
        Ctrl_許可(15) = ckb_許可15
        Ctrl_許可(16) = ckb_許可16
        Ctrl_許可(17) = ckb_許可17
        Ctrl_許可(18) = ckb_許可18
        Ctrl_許可(19) = ckb_許可19

        Ctrl_許可lbl(0) = lbl_許可00
        Ctrl_許可lbl(1) = lbl_許可01
        Ctrl_許可lbl(2) = lbl_許可02
        Ctrl_許可lbl(3) = lbl_許可03
        Ctrl_許可lbl(4) = lbl_許可04
        Ctrl_許可lbl(5) = lbl_許可05
        Ctrl_許可lbl(6) = lbl_許可06
        Ctrl_許可lbl(7) = lbl_許可07
        Ctrl_許可lbl(8) = lbl_許可08
        Ctrl_許可lbl(9) = lbl_許可09
        Ctrl_許可lbl(10) = lbl_許可10
        Ctrl_許可lbl(11) = lbl_許可11
        Ctrl_許可lbl(12) = lbl_許可12
        Ctrl_許可lbl(13) = lbl_許可13
        Ctrl_許可lbl(14) = lbl_許可14
        Ctrl_許可lbl(15) = lbl_許可15
        Ctrl_許可lbl(16) = lbl_許可16
        Ctrl_許可lbl(17) = lbl_許可17
        Ctrl_許可lbl(18) = lbl_許可18
        Ctrl_許可lbl(19) = lbl_許可19

    End Sub
#End Region

#Region "ボタンイベント"
    ''' <summary>
    ''' Closes after a Yes answer without calling 明細格納 or writing anything, so unsaved checkbox
    ''' changes are dropped.
    ''' </summary>
    Private Sub Btn_ESC_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles Btn_ESC.Click

        If MessageBox.Show("終了しますが、よろしいですか？", _
                        Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Me.Close()

    End Sub

    Private Sub Btn_F12_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles Btn_F12.Click

        If MessageBox.Show("データ保存しますが、よろしいですか？" & vbCrLf & _
                            "【注意】許可しない患者の施術データは、全てクリアされます。", _
                            "保存", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        ' The 20 visible checkboxes may hold changes not yet copied into Mデータ, so they are stored
        ' before the loop reads .許可.
        Call 明細格納()

        'データベースに書込（施術データ > 削除、患者シート > UPDATE）
        StatusBarLabel.Text = "印刷設定データ 保存中..."
        ' Lets the status text repaint before the blocking database work starts.
        Application.DoEvents()

        Dim Ret As Integer

        Try

            ' One transaction covers every UPDATE and DELETE, so a failure on any record rolls
            ' back the whole save.
            OLETxn = Cnn.BeginTransaction
            Cmd.Transaction = OLETxn

            ' Walks Mデータ(0) to Mデータ(Maximum - 1). This assumes the array has at least
            ' VScrollBar.Maximum entries.
            For iCnt = 0 To VScrollBar.Maximum - 1

                With Mデータ(iCnt)

                    ' Only records with an ID and 不正 text are written; all other records are left
                    ' untouched in the database.
                    If Not String.IsNullOrEmpty(.ID.Trim) AndAlso Not String.IsNullOrEmpty(.不正) Then

                        ' 許可 is an Integer (0 or 1) and is concatenated into the SQL. The patient
                        ' ID goes in through the positional "?" parameter, which OleDb binds by
                        ' order, not by name.
                        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET 加療期間許可FLG=" & CStr(.許可) & " WHERE (患者ID=?)"
                        Cmd.Parameters.Clear()
                        Cmd.Parameters.AddWithValue("@患者ID", .ID.Trim)
                        Ret = Cmd.ExecuteNonQuery
                        Cmd.Parameters.Clear()

                        ' An unallowed record loses every row for that patient in the 施術 table, as
                        ' the confirmation dialog warns.
                        If .許可 = 0 Then

                            Cmd.CommandText = "DELETE FROM [E_患者シート（施術）] WHERE (患者ID=?)"
                            Cmd.Parameters.Clear()
                            Cmd.Parameters.AddWithValue("@患者ID", .ID.Trim)
                            Ret = Cmd.ExecuteNonQuery
                            Cmd.Parameters.Clear()

                        End If

                    End If

                End With

            Next iCnt

            OLETxn.Commit()

            StatusBarLabel.Text = ""

            MessageBox.Show("保存が完了しました。", "要加療期間 確認", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' The form closes only after a successful commit; on error it stays open with the
            ' checkbox states intact.
            Me.Close()

        Catch ex As Exception

            Cmd.Parameters.Clear()

            If OLETxn IsNot Nothing Then
                ' OLETxn is checked because BeginTransaction itself may be the call that threw.
                OLETxn.Rollback()
            End If

            MessageBox.Show("エラーが発生しました。保存処理を中断します。" & vbCrLf & ex.Message, _
                            "保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Err.Clear()

        End Try

        ' Runs on both the success and the error path, so the status text is always cleared.
        StatusBarLabel.Text = ""

    End Sub

    ''' <summary>
    ''' Copies the 20 visible checkboxes into the records they display. For example, with
    ''' VScrollBar.Value = 5, row 0 writes Mデータ(5) and row 19 writes Mデータ(24). Checked gives 1;
    ''' Unchecked and Indeterminate both give 0, so blank rows store 0, which the save loop ignores
    ''' when 不正 is empty.
    ''' </summary>
    Private Sub 明細格納()

        For i = 0 To 19

            Mデータ(VScrollBar.Value + i).許可 = IIf(Ctrl_許可(i).Checked, 1, 0)

        Next i

    End Sub

#Region "「印刷する」チェックイベント"
    ''' <summary>
    ''' This has no Handles clause, so it runs only for controls attached with AddHandler. The row
    ''' comes from the name suffix, e.g. "ckb_許可07" gives 7.
    ''' </summary>
    Private Sub ckb_許可_CheckedChanged(ByVal Sender As Object, ByVal e As System.EventArgs)

        Dim RowIndex As Integer

        RowIndex = Integer.Parse(Strings.Right(Sender.Name, 2))     'RowIndexの取得

        ' A row without 不正 text cannot be toggled. Any change is forced back to Indeterminate, and
        ' that state counts as 0 in 明細格納.
        If String.IsNullOrEmpty(Ctrl_不正(RowIndex).Text.Trim) Then
            Ctrl_許可(RowIndex).CheckState = CheckState.Indeterminate
            Exit Sub
        End If

        ' Checked (allowed) shows 不正 in normal colors with red checkbox text. Unchecked flags the
        ' 不正 cell in red on PeachPuff, marking the row whose treatment data the save deletes.
        If Sender.Checked = True Then
            Ctrl_不正(RowIndex).ForeColor = SystemColors.WindowText
            Ctrl_不正(RowIndex).BackColor = SystemColors.Window

            Ctrl_許可(RowIndex).ForeColor = Color.Red
        Else
            Ctrl_不正(RowIndex).ForeColor = Color.Red
            Ctrl_不正(RowIndex).BackColor = Color.PeachPuff

            Ctrl_許可(RowIndex).ForeColor = SystemColors.WindowText
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Makes Up and Down move between the row checkboxes and scroll the window by one record at its
    ''' top and bottom edges.
    ''' </summary>
    Private Sub ckb_許可_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)

        Select Case e.KeyCode
            Case Keys.Up                      '上矢印キー

                ' Without IsInputKey the checkbox would not get arrow keys as normal key input.
                e.IsInputKey = True

                If sender.Name = "ckb_許可00" Then

                    If VScrollBar.Value = 0 Then
                        Exit Sub
                    End If

                    ' Stored before Value changes because VScrollBar_ValueChanged overwrites every
                    ' row from Mデータ.
                    Call 明細格納()
                    VScrollBar.Value -= 1

                    ' VScrollBar_ValueChanged has already restored focus by index; this keeps it
                    ' on row 0.
                    ckb_許可00.Focus()

                Else
                    'イベント発信元Indexの取得
                    Dim RowIndex As Integer = Integer.Parse(Strings.Right(sender.Name, 2))

                    Ctrl_許可(RowIndex - 1).Focus()

                End If


            Case Keys.Down                    '下矢印キー

                e.IsInputKey = True     'e.IsInputKey = True に設定しないと、KeyDownイベントが発生しない

                If sender.Name = "ckb_許可19" Then

                    ' LargeChange - 1 is both the index of the last row and the offset used to
                    ' find the last valid window start. With Maximum 50 and LargeChange 20 it is
                    ' 19, so Value may rise to 31, the last window showing records 31–50. At Value
                    ' 31 the test 32 > 31 stops the scroll.
                    Dim LargeChange As Integer = VScrollBar.LargeChange - 1

                    If VScrollBar.Value + 1 > VScrollBar.Maximum - LargeChange Then
                        Exit Sub
                    End If

                    Call 明細格納()
                    VScrollBar.Value += 1

                    ' After scrolling, focus goes to the bottom row if it is enabled, otherwise to
                    ' row 18 (the sender's index 19 minus 1).
                    If Ctrl_許可(LargeChange).Enabled Then
                        Ctrl_許可(LargeChange).Focus()
                    Else
                        'イベント発信元Indexの取得
                        Dim RowIndex As Integer = Integer.Parse(Strings.Right(sender.Name, 2))

                        Ctrl_許可(RowIndex - 1).Focus()
                    End If

                Else
                    'イベント発信元Indexの取得
                    Dim RowIndex As Integer = Integer.Parse(Strings.Right(sender.Name, 2))

                    ' Not the last row, so focus simply moves to the next row's checkbox.
                    Ctrl_許可(RowIndex + 1).Focus()

                End If

        End Select

    End Sub
#End Region

    ''' <summary>
    ''' Clicking a patient ID label moves focus to that row's checkbox.
    ''' </summary>
    Private Sub lbl_患者ID_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        'イベント発信元Indexの取得
        Dim RowIndex As Integer = Integer.Parse(Strings.Right(sender.Name, 2))

        Ctrl_許可(RowIndex).Focus()

    End Sub

#Region "スクロールバー"

    ''' <summary>
    ''' Redraws all 20 rows from Mデータ starting at the new Value. Callers must run 明細格納 first or the
    ''' visible checkbox changes are lost.
    ''' </summary>
    Private Sub VScrollBar_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VScrollBar.ValueChanged

        Dim Ctrl_Index As Integer = 0
        ' The active control's name suffix is read before focus moves, so the same row can get
        ' focus back after the redraw. TryParse leaves 0 when the name does not end in two digits.
        Integer.TryParse(Strings.Right(Me.ActiveControl.Name, 2), Ctrl_Index)

        VScrollBar.Focus()

        ' Every row is blanked and set to Indeterminate first, so rows past the last record show
        ' no stale data or checks.
        For j = 0 To 19

            Ctrl_ID(j).Text = ""
            Ctrl_患者名(j).Text = ""
            Ctrl_前回交付(j).Text = ""
            Ctrl_月平均(j).Text = ""
            Ctrl_頻回(j).Text = ""
            Ctrl_期間S(j).Text = ""
            Ctrl_期間E(j).Text = ""
            Ctrl_不正(j).Text = ""

            Ctrl_許可(j).CheckState = CheckState.Indeterminate
            Ctrl_許可(j).ForeColor = SystemColors.WindowText
            Ctrl_不正(j).BackColor = SystemColors.Window
            Ctrl_許可(j).BackColor = SystemColors.Window
            Ctrl_許可lbl(j).BackColor = SystemColors.Window

        Next j

        For i = 0 To 19

            ' Row numbers are 1-based and absolute: with Value = 5, row 0 shows "6".
            Ctrl_行(i).Text = CStr(i + VScrollBar.Value + 1)

            With Mデータ(i + VScrollBar.Value)

                ' The first record with an empty ID ends the drawing. The rows below it keep the
                ' blank state set above.
                If String.IsNullOrEmpty(.ID) Then
                    Exit For
                End If

                Ctrl_ID(i).Text = .ID
                Ctrl_患者名(i).Text = .患者名
                Ctrl_前回交付(i).Text = .前回交付
                Ctrl_月平均(i).Text = .月平均
                ' 頻回FLG = 0 shows "-". Otherwise a 頻回 of 0 shows a blank, and any other value
                ' shows the count.
                Ctrl_頻回(i).Text = IIf(.頻回FLG = 0, "-", IIf(.頻回 = 0, "", .頻回))
                Ctrl_期間S(i).Text = .期間S
                Ctrl_期間E(i).Text = .期間E
                Ctrl_不正(i).Text = .不正

                ' Only rows with 不正 text get a real Checked/Unchecked state. Setting CheckState
                ' raises CheckedChanged, which colors the 不正 cell and relies on the 不正 text
                ' assigned just above.
                If Not String.IsNullOrEmpty(.不正) Then
                    'ckb_許可_CheckedChangedの前に
                    If .許可 = 1 Then
                        Ctrl_許可(i).CheckState = CheckState.Checked
                        ' Allowed rows also get a PeachPuff background on the checkbox and its
                        ' label, matching TextBox_Leave.
                        Ctrl_許可(i).BackColor = Color.PeachPuff
                        Ctrl_許可lbl(i).BackColor = Color.PeachPuff
                    Else
                        Ctrl_許可(i).CheckState = CheckState.Unchecked
                    End If
                End If

            End With

        Next i

        ' Puts focus back on the same screen row index the user was on before the scroll.
        Ctrl_許可(Ctrl_Index).Focus()

    End Sub

    ''' <summary>
    ''' Scroll is raised while Value still holds the old position, so 明細格納 stores the outgoing
    ''' window before ValueChanged redraws it.
    ''' </summary>
    Private Sub VScrollBar_Scroll(ByVal sender As Object, ByVal e As ScrollEventArgs) Handles VScrollBar.Scroll


        Call 明細格納()

    End Sub

#End Region

#Region "TextBox フォーカスイベント"
    ''' <summary>
    ''' Highlights every column of the focused row except 不正, whose color CheckedChanged controls.
    ''' The calls on Sender are late-bound, and SelectAll runs only when the exact type is TextBox,
    ''' not a subclass.
    ''' </summary>
    Private Sub TextBox_Enter(ByVal Sender As Object, ByVal e As System.EventArgs)

        'TextBoxのIndex取得
        Dim RowIndex As Integer = Integer.Parse(Strings.Right(Sender.Name, 2))

        Ctrl_ID(RowIndex).BackColor = 選択BackColor
        Ctrl_患者名(RowIndex).BackColor = 選択BackColor
        Ctrl_前回交付(RowIndex).BackColor = 選択BackColor
        Ctrl_月平均(RowIndex).BackColor = 選択BackColor
        Ctrl_頻回(RowIndex).BackColor = 選択BackColor
        Ctrl_期間S(RowIndex).BackColor = 選択BackColor
        Ctrl_期間E(RowIndex).BackColor = 選択BackColor

        Ctrl_許可(RowIndex).BackColor = 選択BackColor
        Ctrl_許可lbl(RowIndex).BackColor = 選択BackColor

        If Sender.GetType() Is GetType(TextBox) Then
            Sender.SelectAll()    'TextBoxの場合、すべて選択
        End If

    End Sub

    ''' <summary>
    ''' Restores the row's normal colors. A checkbox on a row that has 不正 and is checked keeps its
    ''' red on PeachPuff allowed marking, the same look VScrollBar_ValueChanged gives it.
    ''' </summary>
    Private Sub TextBox_Leave(ByVal Sender As Object, ByVal e As System.EventArgs)

        'TextBoxのIndex取得
        Dim RowIndex As Integer = Integer.Parse(Strings.Right(Sender.Name, 2))

        Ctrl_ID(RowIndex).BackColor = SystemColors.Window
        Ctrl_患者名(RowIndex).BackColor = SystemColors.Window
        Ctrl_前回交付(RowIndex).BackColor = SystemColors.Window
        Ctrl_月平均(RowIndex).BackColor = SystemColors.Window
        Ctrl_頻回(RowIndex).BackColor = SystemColors.Window
        Ctrl_期間S(RowIndex).BackColor = SystemColors.Window
        Ctrl_期間E(RowIndex).BackColor = SystemColors.Window

        If Not String.IsNullOrEmpty(Ctrl_不正(RowIndex).Text) AndAlso _
            Ctrl_許可(RowIndex).Checked Then

            Ctrl_許可(RowIndex).ForeColor = Color.Red
            Ctrl_許可(RowIndex).BackColor = Color.PeachPuff
            Ctrl_許可lbl(RowIndex).BackColor = Color.PeachPuff
        Else
            Ctrl_許可(RowIndex).ForeColor = SystemColors.WindowText
            Ctrl_許可(RowIndex).BackColor = SystemColors.Window
            Ctrl_許可lbl(RowIndex).BackColor = SystemColors.Window
        End If

    End Sub
#End Region

End Class
