' 施術シート: the handlers its controls need and nothing in 002_E held. The same calendar screen in
' 003_E (施術カレンダー入力.InputHandlers.vb) has them; they are brought here pointed at this sheet's
' names (施術別, マ部位数1/2, and the patient sheet's 往療 choice instead of 003_E's db往療).
' 経過所見.Enter, 提出回数.Enter and 提出回数.KeyPress need nothing here: the TextBox loop at the end of
' 施術シート_Load adds TextBox_Enter (and, for 提出回数, TextBox_KeyPress) to them.
Partial Public Class 施術シート
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index 0 of 集計月度 allows neither return flag, so both are cleared and locked. Any other index
    ''' only unlocks them and leaves their checks as they were.
    ''' </summary>
    Private Sub 集計月度_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 集計月度.SelectedIndexChanged

        If 集計月度.SelectedIndex = 0 Then
            Chk_返戻会.Checked = False
            Chk_返戻会.Enabled = False

            Chk_返戻保.Checked = False
            Chk_返戻保.Enabled = False

        Else
            Chk_返戻会.Enabled = True
            Chk_返戻保.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Chk_返戻会 and Chk_返戻保 exclude each other. Checking one unchecks the other, and that box's own
    ''' handler then puts its color back to ControlText, so at most one of the two shows red.
    ''' </summary>
    Private Sub Chk_返戻会_CheckedChanged(Sender As Object, e As EventArgs) Handles Chk_返戻会.CheckedChanged
        If (Sender.Checked = True) Then
            Sender.ForeColor = Color.Red
            Chk_返戻保.Checked = False
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub

    Private Sub Chk_返戻保_CheckedChanged(Sender As Object, e As EventArgs) Handles Chk_返戻保.CheckedChanged
        If (Sender.Checked = True) Then
            Sender.ForeColor = Color.Red
            Chk_返戻会.Checked = False
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other flags, the unchecked color here is Navy rather than ControlText.
    ''' </summary>
    Private Sub Chk_初検料_CheckedChanged(Sender As Object, e As EventArgs) Handles Chk_初検料.CheckedChanged
        If (Sender.Checked = True) Then
            Sender.ForeColor = Color.Red

        Else
            Sender.ForeColor = Color.Navy
        End If
    End Sub

    Private Sub Chk_施術終了_CheckedChanged(Sender As Object, e As EventArgs) Handles Chk_施術終了.CheckedChanged
        If (Sender.Checked = True) Then
            Sender.ForeColor = Color.Red
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub

    ''' <summary>
    ''' Button2 (No) is the default, so pressing Enter on the prompt leaves the calendar as it is.
    ''' Focus returns to 経過所見 on either answer.
    ''' </summary>
    Private Sub Btn_リセット_Click(sender As Object, e As EventArgs) Handles Btn_リセット.Click
        Dim result As DialogResult = MessageBox.Show("カレンダーリセットを行います。" + vbCrLf + "よろしいですか？？",
                                                    "施術シート",
                                                    MessageBoxButtons.YesNo,
                                                    MessageBoxIcon.Question,
                                                    MessageBoxDefaultButton.Button2)
        If result = DialogResult.Yes Then
            画面制御FLG.Text = "1"
            ' While 画面制御FLG is "1", the A, B, C, 訪問 and 前患家名 handlers return at once. Every
            ' Checked, Visible and SelectedIndex change in this loop therefore applies without
            ' cascading, which is why fonts and colors are set directly here. Only the first w末日
            ' days are reset.
            For i As Integer = 0 To w末日 - 1
                Ctrl_施術A(i).Checked = False
                Ctrl_施術B(i).Checked = False
                Ctrl_施術C(i).Checked = False

                Ctrl_訪問(i).Visible = False
                Ctrl_訪問(i).Checked = False
                Ctrl_訪問(i).Text = "訪問"

                Ctrl_前患家名(i).SelectedIndex = -1
                Ctrl_前患家名(i).Visible = False

                Ctrl_施術者番号(i).Text = ""
                Ctrl_施術者番号(i).Visible = False
                Ctrl_施術FLG(i).Text = "0"

                ' Only in mode 0 does the A caption change (to a full-width part count), so only
                ' there is it put back to "マ".
                If 施術別.Text = "0" Then
                    Ctrl_施術A(i).Text = "マ"
                End If

                Ctrl_施術A(i).Font = New Font(KH施術.Font.Name, 12, FontStyle.Regular)
                Ctrl_施術B(i).Font = New Font(KH施術.Font.Name, 12, FontStyle.Regular)
                Ctrl_施術C(i).Font = New Font(KH施術.Font.Name, 12, FontStyle.Regular)
                Ctrl_訪問(i).Font = New Font(KH施術.Font.Name, 10, FontStyle.Regular)

                Ctrl_施術A(i).BackColor = System.Drawing.SystemColors.Control
                Ctrl_施術B(i).BackColor = System.Drawing.SystemColors.Control
                Ctrl_施術C(i).BackColor = System.Drawing.SystemColors.Control
                Ctrl_訪問(i).BackColor = System.Drawing.SystemColors.Control
                Ctrl_日(i).BackColor = System.Drawing.SystemColors.Window
            Next
            ' Both counts are set directly because the handlers that recount them were skipped
            ' during the loop.
            lbl_施術日数.Text = "0"
            lbl_往療日数.Text = "0"

            If DataGridView.RowCount <> 0 Then
                DataGridView.Rows.Clear()
            End If

            画面制御FLG.Text = "0"
        End If
        経過所見.Focus()
    End Sub

    ''' <summary>
    ''' Sender's Tag is the day index shared by every per-day array (Ctrl_施術A/B/C, 訪問, 前患家名, 施術者番号,
    ''' 施術FLG, 日). A day counts as treated when A or B is checked.
    ''' </summary>
    Private Sub 施術A_CheckedChanged(Sender As Object, e As EventArgs)

        ' Flag "A" blocks 施術B_CheckedChanged while B is changed below. 施術C_CheckedChanged and
        ' 前患家名_SelectedIndexChanged check only for "1", so they still run and style C and the
        ' visit button themselves.
        If 画面制御FLG.Text <> "1" AndAlso 画面制御FLG.Text <> "A" Then
            画面制御FLG.Text = "A"
            Dim idx_A As Integer = Sender.Tag

            '口半をクリックすると部位数を１から２に変更、フラグを0から2に変更する（全体的な）
            If 施術別.Text = "0" Then
                画面制御FLG.Text = "1"
                ' In mode 0 the Checked value from the click is overridden. Ctrl_施術FLG cycles
                ' 0→1→0, or 0→1→2→0 when マ部位数2 is set. FLG is "1" here so that setting Checked
                ' does not re-enter this handler.
                If Ctrl_施術FLG(idx_A).Text = "0" Then
                    ' With マ部位数2 empty, the caption stays "マ" and each click toggles between FLG 0
                    ' and 1. With it set, three clicks from FLG 0 show マ部位数1, then マ部位数2, then "マ"
                    ' unchecked.
                    If マ部位数2.Text = "" Then
                        '口半マニア２部位未設定は口半
                        Ctrl_施術A(idx_A).Checked = True
                        Ctrl_施術FLG(idx_A).Text = "1"
                    Else
                        '口半マニア２部位設定の場合
                        Ctrl_施術A(idx_A).Checked = True
                        ' The caption shows part count 1 in full-width characters; the next click
                        ' shows part count 2.
                        Ctrl_施術A(idx_A).Text = StrConv(マ部位数1.Text, VbStrConv.Wide)
                        Ctrl_施術FLG(idx_A).Text = "1"
                    End If
                ElseIf Ctrl_施術FLG(idx_A).Text = "1" Then
                    If マ部位数2.Text = "" Then
                        'マニア　２部位未設定
                        Ctrl_施術A(idx_A).Checked = False
                        Ctrl_施術A(idx_A).Text = "マ"
                        Ctrl_施術FLG(idx_A).Text = "0"
                    Else
                        Ctrl_施術A(idx_A).Checked = True
                        Ctrl_施術A(idx_A).Text = StrConv(マ部位数2.Text, VbStrConv.Wide)
                        Ctrl_施術FLG(idx_A).Text = "2"
                    End If
                Else
                    Ctrl_施術A(idx_A).Checked = False
                    Ctrl_施術A(idx_A).Text = "マ"
                    Ctrl_施術FLG(idx_A).Text = "0"
                End If
                画面制御FLG.Text = "0"
            ElseIf Sender.Checked = True Then
                ' Outside mode 0, Ctrl_施術FLG simply mirrors the click: "1" when checked and "0"
                ' when unchecked.
                Ctrl_施術FLG(idx_A).Text = "1"
            Else
                Ctrl_施術FLG(idx_A).Text = "0"
            End If

            ' After mode 0 the flag is back at "0", so the B change below also runs
            ' 施術B_CheckedChanged, which finds A checked and exits after styling B. In the other
            ' modes the flag is still "A", and B is styled only here.
            If (Sender.Checked = True) Then
                Sender.Font = New Font(KH施術.Font.Name, 13, FontStyle.Bold)
                Sender.BackColor = Color.Orange
                ' B is checked only when it is visible and unchecked. An already checked B keeps
                ' its current style.
                If Ctrl_施術B(idx_A).Visible = True Then
                    If Ctrl_施術B(idx_A).Checked = False Then
                        Ctrl_施術B(idx_A).Checked = True
                        Ctrl_施術B(idx_A).Font = New Font(KH施術.Font.Name, 13, FontStyle.Bold)
                        Ctrl_施術B(idx_A).BackColor = Color.Orange
                    End If
                End If
                If Ctrl_施術C(idx_A).Visible = True Then
                    If Ctrl_施術C(idx_A).Checked = False Then
                        ' C's font and color are not set here because 施術C_CheckedChanged still
                        ' runs and styles it.
                        Ctrl_施術C(idx_A).Checked = True
                    End If
                End If
                ' 施術者番号 is shown only when M従事施術者FLG is 1. It is emptied and hidden again when the
                ' day is cleared.
                If M従事施術者FLG = 1 Then
                    Ctrl_施術者番号(idx_A).Visible = True
                End If
                Ctrl_日(idx_A).BackColor = Color.LightGreen

                If 患者シート.Opt_往療あり.Checked Then
                    If Ctrl_前患家名(idx_A).Visible = False Then
                        Ctrl_前患家名(idx_A).Visible = True
                        ' On first showing, index 1 is preselected, which
                        ' 前患家名_SelectedIndexChanged maps to 往療Gd内容(0). That handler runs at this
                        ' point and sets the visit button and the 往療 day count.
                        Ctrl_前患家名(idx_A).SelectedIndex = 1
                    End If
                    ' The day is colored Khaki when a previous house is chosen and IndianRed when
                    ' none is (index -1). It stays LightGreen at index 0.
                    If Ctrl_前患家名(idx_A).SelectedIndex > 0 Then
                        Ctrl_日(idx_A).BackColor = Color.Khaki
                    ElseIf Ctrl_前患家名(idx_A).SelectedIndex < 0 Then
                        Ctrl_日(idx_A).BackColor = Color.IndianRed
                    End If
                End If
                ' This lets queued window messages, such as repaints, run before the handler goes
                ' on to the count.
                Application.DoEvents()
            Else
                Sender.Font = New Font(KH施術.Font.Name, 12, FontStyle.Regular)
                Sender.BackColor = SystemColors.Control
                'AとBを紐付けしているためマニア時（コード0）のみにしぼる　2024/3/21
                If 施術別.Text = "0" Then
                    ' In mode 0, A and B form one pair, so unchecking A also unchecks B. In other
                    ' modes B is left as it is and can keep the day treated.
                    Ctrl_施術B(idx_A).Checked = False
                    Ctrl_施術B(idx_A).Font = New Font(KH施術.Font.Name, 12, FontStyle.Regular)
                    Ctrl_施術B(idx_A).BackColor = SystemColors.Control
                End If

                ' The day is cleared only when B is also off. Setting 前患家名 to -1 runs
                ' 前患家名_SelectedIndexChanged, which hides 訪問 and recounts the 往療 days.
                If Ctrl_施術B(idx_A).Checked = False Then
                    Ctrl_施術C(idx_A).Checked = False
                    Ctrl_施術者番号(idx_A).Text = ""
                    Ctrl_施術者番号(idx_A).Visible = False
                    Ctrl_前患家名(idx_A).SelectedIndex = -1
                    Ctrl_前患家名(idx_A).Visible = False
                    Ctrl_施術FLG(idx_A).Text = "0"   '部位選択
                    Ctrl_日(idx_A).BackColor = SystemColors.Window
                End If
            End If
            画面制御FLG.Text = "0"
            ' The treated-day count is rebuilt over every day control. For example, one day with
            ' only A, one with only B and one with both give 3.
            Dim 施術日数Cnt As Integer = 0
            For i As Integer = 0 To Ctrl_日.Length - 1
                If Ctrl_施術A(i).Checked = True OrElse Ctrl_施術B(i).Checked = True Then
                    施術日数Cnt += 1
                End If
            Next
            lbl_施術日数.Text = 施術日数Cnt
        End If

    End Sub

    ''' <summary>
    ''' This handler never sets 画面制御FLG itself, so the A changes it makes run 施術A_CheckedChanged in
    ''' full.
    ''' </summary>
    Private Sub 施術B_CheckedChanged(Sender As Object, e As EventArgs)

        If 画面制御FLG.Text <> "1" AndAlso 画面制御FLG.Text <> "A" Then
            Dim idx_B As Integer = Sender.Tag

            If (Sender.Checked = True) Then
                Sender.Font = New Font(KH施術.Font.Name, 13, FontStyle.Bold)
                Sender.BackColor = Color.Orange
                ' In mode 0, B does not set up a day itself. Checking A runs 施術A_CheckedChanged,
                ' whose mode-0 cycle follows Ctrl_施術FLG and which does the day setup and the
                ' count. Exit Sub skips both here.
                If 施術別.Text = "0" Then '2022/9/23
                    If Ctrl_施術A(idx_B).Checked = False Then
                        Ctrl_施術A(idx_B).Checked = True
                    End If
                    Exit Sub
                Else
                    ' In other modes, a visible unchecked A is checked and its handler sets up the
                    ' day. When A is hidden or already checked, B sets up the day itself below.
                    If Ctrl_施術A(idx_B).Visible = True Then
                        If Ctrl_施術A(idx_B).Checked = False Then
                            Ctrl_施術A(idx_B).Checked = True
                            Exit Sub
                        End If
                    End If
                End If

                If Ctrl_施術C(idx_B).Visible = True Then
                    If Ctrl_施術C(idx_B).Checked = False Then
                        Ctrl_施術C(idx_B).Checked = True
                    End If
                End If

                If M従事施術者FLG = 1 Then
                    Ctrl_施術者番号(idx_B).Visible = True
                End If
                Ctrl_日(idx_B).BackColor = Color.LightGreen

                If 患者シート.Opt_往療あり.Checked Then
                    If Ctrl_前患家名(idx_B).Visible = False Then
                        Ctrl_前患家名(idx_B).Visible = True
                        Ctrl_前患家名(idx_B).SelectedIndex = 1
                    End If
                    If Ctrl_前患家名(idx_B).SelectedIndex > 0 Then
                        Ctrl_日(idx_B).BackColor = Color.Khaki
                    ElseIf Ctrl_前患家名(idx_B).SelectedIndex < 0 Then
                        Ctrl_日(idx_B).BackColor = Color.IndianRed
                    End If
                End If
                Application.DoEvents()
            Else
                Sender.Font = New Font(KH施術.Font.Name, 12, FontStyle.Regular)
                Sender.BackColor = SystemColors.Control
                ' Only mode 1 clears the day when B is unchecked, and only if A is off too. In
                ' mode 0 the pairing is handled from the A side.
                If 施術別.Text = "1" Then
                    If Ctrl_施術A(idx_B).Checked = False Then
                        Ctrl_施術C(idx_B).Checked = False
                        Ctrl_施術者番号(idx_B).Text = ""
                        Ctrl_施術者番号(idx_B).Visible = False
                        Ctrl_前患家名(idx_B).SelectedIndex = -1
                        Ctrl_前患家名(idx_B).Visible = False
                        Ctrl_施術FLG(idx_B).Text = "0"
                        Ctrl_日(idx_B).BackColor = SystemColors.Window
                    End If

                End If
            End If

            ' This is the same count as in 施術A_CheckedChanged: a day counts when A or B is
            ' checked.
            Dim 施術日数Cnt As Integer = 0
            For i As Integer = 0 To Ctrl_日.Length - 1
                If Ctrl_施術A(i).Checked = True OrElse Ctrl_施術B(i).Checked = True Then
                    施術日数Cnt += 1
                End If
            Next
            lbl_施術日数.Text = 施術日数Cnt
        End If
    End Sub

    ''' <summary>
    ''' Only flag "1" stops this handler, so it also runs while 施術A_CheckedChanged holds "A".
    ''' </summary>
    Private Sub 施術C_CheckedChanged(Sender As Object, e As EventArgs)
        If 画面制御FLG.Text <> "1" Then
            Dim idx_C As Integer = Sender.Tag

            If (Sender.Checked = True) Then

                ' C cannot stand alone. Checking it with neither A nor B on undoes the check, and
                ' that second change re-enters this handler's unchecked branch, which restores the
                ' plain style.
                If Ctrl_施術A(idx_C).Checked = False AndAlso Ctrl_施術B(idx_C).Checked = False Then
                    Sender.Checked = False
                Else
                    Sender.Font = New Font(KH施術.Font.Name, 13, FontStyle.Bold)
                    Sender.BackColor = Color.Orange
                End If
            Else
                Sender.Font = New Font(KH施術.Font.Name, 12, FontStyle.Regular)
                Sender.BackColor = SystemColors.Control
            End If
        End If
    End Sub

    ''' <summary>
    ''' Delete sets index 0, which 前患家名_SelectedIndexChanged treats as no visit, hiding the day's
    ''' visit button.
    ''' </summary>
    Private Sub 前患家名_KeyDown(Sender As Object, e As KeyEventArgs)
        Select Case e.KeyCode
            Case Keys.Delete
                Sender.Selectedindex = 0
        End Select
    End Sub

    ''' <summary>
    ''' Combo index i above 0 maps to 往療Gd内容(i - 1); for example, index 3 reads entry 2. After the
    ''' visit button is set, the 往療 counts for every day are rebuilt.
    ''' </summary>
    Private Sub 前患家名_SelectedIndexChanged(Sender As Object, e As EventArgs)
        If 画面制御FLG.Text <> "1" Then
            If Sender IsNot Nothing Then
                Dim Idx_A As Integer = Sender.Tag
                ' At index 0 or -1 there is no visit, so the button is hidden and reset.
                If Sender.SelectedIndex <= 0 Then
                    Ctrl_訪問(Idx_A).Visible = False
                    Ctrl_訪問(Idx_A).Checked = False
                    Ctrl_訪問(Idx_A).Text = "訪問"
                Else
                    Dim posn往療 As Integer = Sender.SelectedIndex - 1
                    ' A visit button appears only for a distance above 0, and a button already
                    ' checked keeps its caption and color. Hiding it runs 訪問_VisibleChanged, which
                    ' also clears its style.
                    If 往療Gd内容(posn往療).距離 > 0 Then
                        If Ctrl_訪問(Idx_A).Checked = False Then
                            Ctrl_訪問(Idx_A).Checked = True
                            Ctrl_訪問(Idx_A).Text = "訪１"
                            Ctrl_訪問(Idx_A).BackColor = HK訪問色1.BackColor
                            Ctrl_訪問(Idx_A).Visible = True
                        End If
                    Else
                        Ctrl_訪問(Idx_A).Visible = False
                        Ctrl_訪問(Idx_A).Checked = False
                        Ctrl_訪問(Idx_A).Text = "訪問"
                    End If
                End If
            End If

            ' All 16 回数 values are zeroed and rebuilt from every day on each call, so they always
            ' match the calendar. For example, two Khaki days with the same house give that entry
            ' 回数 = 2.
            Dim 往療日数Cnt As Integer = 0
            '初期化
            For j As Integer = 0 To 15
                往療Gd内容(j).回数 = 0
            Next
            ' Each treated day's color is reapplied with the same rules as in the A and B
            ' handlers. The matching uses the combo text and stops at the first entry with that
            ' 前患家名.
            For i As Integer = 0 To Ctrl_日.Length - 1
                If Ctrl_施術A(i).Checked = True OrElse Ctrl_施術B(i).Checked = True Then
                    Ctrl_日(i).BackColor = Color.LightGreen
                    If 患者シート.Opt_往療あり.Checked Then
                        If Ctrl_前患家名(i).SelectedIndex > 0 Then
                            Ctrl_日(i).BackColor = Color.Khaki
                            往療日数Cnt += 1
                            For j As Integer = 0 To 15
                                If 往療Gd内容(j).前患家名 = Ctrl_前患家名(i).Text Then
                                    往療Gd内容(j).回数 += 1
                                    Exit For
                                End If
                            Next

                        ElseIf Ctrl_前患家名(i).SelectedIndex < 0 Then
                            Ctrl_日(i).BackColor = Color.IndianRed
                        End If
                    End If
                End If
            Next

            ' The 往療 day count covers only treated days with a house chosen (index above 0), and
            ' only while the patient sheet has 往療あり checked.
            lbl_往療日数.Text = 往療日数Cnt
            往療DataGridView表示()
        End If
    End Sub

    ''' <summary>
    ''' Each click moves the caption 訪問→訪１→訪２→訪３→訪４→訪問. Only the first and last steps change
    ''' Checked, so 訪問_CheckedChanged sets color 1 on entry and Control on exit, while the middle
    ''' steps set colors 2 to 4 here.
    ''' </summary>
    Private Sub 訪問_Click(sender As Object, e As EventArgs)
        Dim idx_a As Integer = sender.Tag
        Dim btext As Object = sender.Text
        If btext = "訪問" Then
            sender.Text = "訪１"
            sender.Checked = True
        ElseIf btext = "訪１" Then
            sender.Text = "訪２"
            sender.BackColor = HK訪問色2.BackColor
        ElseIf btext = "訪２" Then
            sender.Text = "訪３"
            sender.BackColor = HK訪問色3.BackColor
        ElseIf btext = "訪３" Then
            sender.Text = "訪４"
            sender.BackColor = HK訪問色4.BackColor
        Else
            sender.Text = "訪問"
            sender.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' The flag "1" guard leaves the direct styling done by Btn_リセット_Click untouched.
    ''' </summary>
    Private Sub 訪問_CheckedChanged(sender As Object, e As EventArgs)
        If 画面制御FLG.Text <> "1" Then
            If sender.Checked = True Then
                sender.Font = New Font(KH訪問.Font.Name, 11, FontStyle.Bold)
                sender.BackColor = HK訪問色1.BackColor
            Else
                sender.Font = New Font(KH訪問.Font.Name, 11, FontStyle.Regular)
                sender.BackColor = SystemColors.Control
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hiding the button under any flag other than "1" also unchecks and unstyles it, so code that
    ''' hides it does not need to clear it separately.
    ''' </summary>
    Private Sub 訪問_VisibleChanged(Sender As Object, e As EventArgs)
        If 画面制御FLG.Text <> "1" Then
            If Sender.Visible = False Then
                Sender.Checked = False
                Sender.Font = New Font(KH訪問.Font.Name, 11, FontStyle.Regular)
                Sender.BackColor = System.Drawing.SystemColors.Control
            End If
        End If
    End Sub
    ''' <summary>
    ''' The report sheet is filled from this form's labels. 施術別 becomes "マ" when the patient sheet's
    ''' massage option is checked and "鍼" otherwise.
    ''' </summary>
    Private Sub Btn_報告書_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_報告書.Click
        With F報告書シート
            .lbl_患者ID.Text = Me.lbl_患者ID.Text
            .lbl_患者名.Text = Me.lbl_患者名.Text
            .lbl_保険種別.Text = Me.lbl_保険種別.Text
            .lbl_施術別.Text = IIf(患者シート.Opt_マッサージ.Checked, "マ", "鍼")
            .Show()
            Me.Hide()
            ' Focus is set after Show because a control on a form that is not yet shown cannot
            ' take focus.
            .chk_交付.Focus()
        End With
    End Sub

    Private Sub Btn_印刷_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_印刷.Click
        ' Yes saves first, and a failed check or save stops the print; No prints without saving.
        If MessageBox.Show("印刷する前に、この患者データを保存しますか？" & vbCrLf & "（はい：保存、いいえ：保存しない）" _
            , "保存確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' Each step returns False to stop the print. 施術シート設定 must succeed before the error
            ' check and the save run.
            If 施術シート設定() = False Then Exit Sub
            F施術シート.画面制御FLG.Text = "0"
            If データ保存エラーチェック() = False Then Exit Sub
            If データ保存() = False Then Exit Sub
        End If

        印刷シート設定()

        ' A new 印刷シート is created on each print, after 印刷シート設定 has run. This form is hidden, not
        ' closed.
        Dim F As New 印刷シート
        F.Show()
        Me.Hide()
    End Sub

End Class
