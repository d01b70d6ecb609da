' Handles keyboard and click input for a registration form over the M_機関 table and its M_機関（従事施術者）
' child rows. The first character of 処理区分 drives a step-by-step flow. Mode 1 checks the record
' limit and proposes the next 機関ID with sample agent data. Modes 2 and 3 pass focus to 機関ID, where
' Enter or an F1 search loads a record into the controls, and Escape goes back to mode selection.
' The shared Cmd and Rdr objects are reused for each query, so this code closes each reader before
' it issues the next command.
Partial Public Class M機関登録
    Inherits System.Windows.Forms.Form

    '***********************
    ' 処理区分
    '***********************
    Private Sub 処理区分_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 処理区分.KeyDown

        ' Only Enter is handled here; other keys pass through to the combo box.
        Select Case e.KeyCode
            'Enterキー
            Case Keys.Enter
                ' The mode is the first character of the selected item, so every item is expected
                ' to begin with its digit code.
                Select Case Mid(処理区分.SelectedItem, 1, 1)
                    '新規
                    Case "1"
                        Dim Ctr_内容 As Integer = 0
                        Dim Max_内容 As String = ""

                        'ﾚｺｰﾄﾞ数取得 ＆ 変数に格納
                        Cmd.CommandText = "SELECT COUNT(機関ID) AS 件数 FROM [M_機関]"
                        Ctr_内容 = Convert.ToInt32(Cmd.ExecuteScalar)

                        ' On an empty table the limit check is skipped, so the first record never
                        ' calls Rockey_READ.
                        If Ctr_内容 <> 0 Then
                            'ロックキーから情報を取得
                            Dim Icount As Integer = Rockey_READ()
                            ' 取得に失敗した場合
                            If Icount = -999 Then
                                Exit Sub
                            Else
                                ' Registration is allowed while the count is at most Icount, so
                                ' the table can reach Icount+1 rows. For example, Icount 10 with
                                ' 11 rows gives -1 and blocks, which is why the message shows
                                ' Icount+1 (１１, widened).
                                If (Icount - Ctr_内容) < 0 Then
                                    MessageBox.Show("新規登録できる件数は" & StrConv((Icount + 1), VbStrConv.Wide, 0) & "件です。" & vbCrLf & _
                                                    "制限件数に達した為、新規登録は出来ません。", "制限件数", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Exit Sub
                                End If
                            End If
                        End If

                        'ﾚｺｰﾄﾞがあったら最大を参照 ＆ 変数に格納
                        Cmd.CommandText = "SELECT MAX(機関ID) AS ID FROM [M_機関]"
                        ' Convert.ToString turns the DBNull that MAX returns on an empty table
                        ' into an empty string.
                        Max_内容 = Convert.ToString(Cmd.ExecuteScalar)

                        ' The new ID is the maximum plus one: a maximum of "41" gives "42", and an
                        ' empty table starts at "1". IDs left in gaps are not reused.
                        If Max_内容 = "" Then
                            機関ID.Text = "1"
                        Else
                            機関ID.Text = CStr(Int32.Parse(Max_内容) + 1)
                        End If

                        代理人名.Text = "サンプル県施術師会" & vbCrLf & "会長 見本太郎"
                        代理人_郵便番号.Text = "000-0000"
                        代理人_住所.Text = "サンプル市見本町１－１"
                        代理人_支店種別.SelectedIndex = 1
                        代理人_金融機関CD.Text = "0153"
                        代理人_支店CD.Text = "123"
                        代理人_金融機関名.Text = "十六"
                        代理人_支店名.Text = "岐阜中央"
                        代理人_口座番号.Text = "1234567"
                        代理人_口座名義人.Text = "サンプル県施術師会 会長 見本太郎"
                        代理人_口座名義人カナ.Text = "サンプルケンセジュツシカイ　カイチョウ　ミホンタロウ"
                        預金種別.SelectedIndex = 0
                        金融機関種別.SelectedIndex = 0
                        代理人_預金種別.SelectedIndex = 0
                        代理人_金融機関種別.SelectedIndex = 0
                        処理区分.Enabled = False
                        ' Locks the mode selector and opens every input panel and Btn_F12, so a
                        ' new record can be typed from 機関コード onward.
                        lbl_処理区分.Enabled = False
                        Panel.Enabled = True
                        Chk_委任人.Enabled = True
                        Btn_従事施術者.Enabled = True
                        Panel_金融機関.Enabled = True
                        Panel_代理人.Enabled = True
                        Btn_F12.Enabled = True
                        機関コード.Focus()
                    '修正
                    Case "2", "3"
                        ' Modes 2 and 3 both need an existing record, so only the search button
                        ' and the 機関ID box are opened.
                        Btn_検索.Enabled = True
                        処理区分.Enabled = False
                        lbl_処理区分.Enabled = False
                        機関ID.Enabled = True
                        lbl_機関ID.Enabled = True
                        機関ID.Focus()
                    '終了
                    Case "9"
                        Me.Close()
                    Case Else
                        ' Any other code leaves the form in the selection step.
                        MessageBox.Show("[処理区分]を確認してください。", "処理区分　不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Select
        End Select

    End Sub
    ''' <summary>
    ''' Enter and F1 both finish at Enter_KUBUN, which holds the single copy of the load logic, and
    ''' Escape jumps to ESC_KUBUN.
    ''' </summary>
    Private Sub 機関ID_KeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 機関ID.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                ' A blank ID stops here, so Int32.Parse below never receives empty text.
                If String.IsNullOrEmpty(機関ID.Text.Trim) Then
                    MessageBox.Show("[機関ID]を入力してください。", "機関ID 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                Else
                    GoTo Enter_KUBUN
                End If

            Case Keys.F1
                ' Search is ignored in mode 1, because the ID there is generated rather than
                ' looked up.
                If Mid(処理区分.SelectedItem, 1, 1) = "1" Then
                    Exit Sub
                Else
                    検索結果CD = ""
                    Using Frm As M機関Dialog = New M機関Dialog
                        Frm.ShowDialog(Me)
                        Frm.Dispose()
                    End Using

                    ' DoEvents lets the form repaint after the modal dialog closes and before the
                    ' load runs.
                    System.Windows.Forms.Application.DoEvents()

                    If String.IsNullOrEmpty(検索結果CD.Trim) = False Then
                        機関ID.Text = 検索結果CD
                        GoTo Enter_KUBUN
                    Else
                        ' A cancelled search returns focus to the ID box without loading anything.
                        Sender.Focus()
                    End If
                End If

            Case Keys.F11
                ' F11 forwards to Btn_F11 only in mode 3, the only mode in which a load enables
                ' that button.
                If Mid(処理区分.SelectedItem, 1, 1) = "3" Then Btn_F11.PerformClick()

            Case Keys.Escape
                GoTo ESC_KUBUN

        End Select

        ' Stops other keys from falling through into the labelled blocks below.
        Exit Sub

Enter_KUBUN:
        画面クリア()

        ' The status text is set and DoEvents called so that the label paints before the query
        ' blocks.
        StatusBarLabel.Text = "機関マスタ 読込中..."
        Application.DoEvents()

        ' Int32.Parse throws on non-numeric text. The KeyPress handler limits typed characters to
        ' digits.
        Cmd.CommandText = "SELECT * FROM [M_機関] WHERE 機関ID=" & Int32.Parse(機関ID.Text)
        Rdr = Cmd.ExecuteReader()
        ' For an unknown ID the reader is closed and the ID text is selected so it can be retyped.
        If Rdr.HasRows = False Then
            Rdr.Close()
            StatusBarLabel.Text = ""
            MessageBox.Show("該当する[機関ID]は登録されていません。", "機関ID 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Sender.SelectAll()
            Exit Sub
        Else
            Rdr.Read()
            機関コード.Text = Rdr("機関ｺｰﾄﾞ").ToString
            会員番号.Text = Rdr("会員番号").ToString
            施術所名.Text = Rdr("施術所名").ToString
            施術所カナ.Text = Rdr("施術所ﾌﾘｶﾞﾅ").ToString
            ' A stored 1 selects the second option, and any other value leaves the options as they
            ' are.
            If Rdr("保健所登録区分") = 1 Then Opt_保健所登録区分2.Checked = True
            施術者番号.Text = Rdr("施術者登録番号").ToString
            施術者名.Text = Rdr("施術者名").ToString
            施術者カナ.Text = Rdr("施術者ﾌﾘｶﾞﾅ").ToString
            郵便番号.Text = Rdr("郵便番号").ToString
            所在地.Text = Rdr("所在地").ToString
            電話番号.Text = Rdr("電話番号").ToString
            FAX番号.Text = Rdr("FAX番号").ToString

            ' When 委任人FLG is 0, the checkbox is unchecked and the 委任人 fields are filled. Other
            ' values leave the checkbox and fields untouched here.
            If Rdr("委任人FLG") = 0 Then
                Chk_委任人.Checked = False
                Panel_委任人.Enabled = True
                委任人名.Text = Rdr("委任人名").ToString
                委任人_郵便番号.Text = Rdr("委任人郵便番号").ToString
                委任人_住所.Text = Rdr("委任人住所").ToString
            End If

            ' A stored "00" skips the search and leaves the combo as it is.
            If Rdr("県外_機関県番号1").ToString <> "00" Then
                Dim Ctr1 As Integer
                ' Each index is selected in turn and its first two characters are compared with
                ' the stored code, so a stored "21" stops at the first item starting with "21". If
                ' nothing matches, the last pass sets SelectedIndex to -1.
                For Ctr1 = 0 To (県外番号1.Items.Count - 1)
                    県外番号1.SelectedIndex = Ctr1
                    If Mid(県外番号1.Text, 1, 2) = Rdr("県外_機関県番号1").ToString Then
                        Exit For
                    Else
                    End If
                    If Ctr1 = (県外番号1.Items.Count - 1) Then 県外番号1.SelectedIndex = -1
                Next
            End If

            If Rdr("県外_機関県番号2").ToString <> "00" Then
                Dim Ctr2 As Integer
                For Ctr2 = 0 To (県外番号2.Items.Count - 1)
                    県外番号2.SelectedIndex = Ctr2
                    If Mid(県外番号2.Text, 1, 2) = Rdr("県外_機関県番号2").ToString Then
                        Exit For
                    Else
                    End If
                    If Ctr2 = (県外番号2.Items.Count - 1) Then 県外番号2.SelectedIndex = -1
                Next
            End If

            ' The code and 表別 fields are filled only when a matching number was selected, which
            ' keeps the three values paired.
            If 県外番号1.SelectedIndex >= 0 Then
                県外機関コード1.Text = Rdr("県外_機関ｺｰﾄﾞ1").ToString
                県外表別1.Text = Rdr("県外_表別1").ToString
            End If

            If 県外番号2.SelectedIndex >= 0 Then
                県外機関コード2.Text = Rdr("県外_機関ｺｰﾄﾞ2").ToString
                県外表別2.Text = Rdr("県外_表別2").ToString
            End If

            ' Database codes start at 1 and list indexes at 0. An unlisted code keeps the current
            ' selection.
            Select Case Rdr("預金種別")
                Case 1
                    預金種別.SelectedIndex = 0
                Case 2
                    預金種別.SelectedIndex = 1
            End Select
            金融機関名.Text = Rdr("金融機関名").ToString
            Select Case Rdr("金融機関種別")
                Case 1
                    金融機関種別.SelectedIndex = 0
                Case 2
                    金融機関種別.SelectedIndex = 1
                Case 3
                    金融機関種別.SelectedIndex = 2
                Case 4
                    金融機関種別.SelectedIndex = 3
            End Select
            支店名.Text = Rdr("支店名").ToString
            ' Unlike the other kinds, any code outside 1–4 maps to index 4, so this list needs at
            ' least five items.
            Select Case Rdr("支店種別")
                Case 1
                    支店種別.SelectedIndex = 0
                Case 2
                    支店種別.SelectedIndex = 1
                Case 3
                    支店種別.SelectedIndex = 2
                Case 4
                    支店種別.SelectedIndex = 3
                Case Else
                    支店種別.SelectedIndex = 4
            End Select
            金融機関CD.Text = Rdr("金融機関ｺｰﾄﾞ").ToString
            支店CD.Text = Rdr("支店ｺｰﾄﾞ").ToString
            口座番号.Text = Rdr("口座番号").ToString
            口座名義人.Text = Rdr("口座名義人").ToString
            口座名義人カナ.Text = Rdr("口座名義人ﾌﾘｶﾞﾅ").ToString

            代理人名.Text = Rdr("代理人名").ToString
            代理人_郵便番号.Text = Rdr("代理人郵便番号").ToString
            代理人_住所.Text = Rdr("代理人住所").ToString
            Select Case Rdr("代理人預金種別")
                Case 1
                    代理人_預金種別.SelectedIndex = 0
                Case 2
                    代理人_預金種別.SelectedIndex = 1
            End Select
            代理人_金融機関名.Text = Rdr("代理人金融機関名").ToString
            Select Case Rdr("代理人金融機関種別")
                Case 1
                    代理人_金融機関種別.SelectedIndex = 0
                Case 2
                    代理人_金融機関種別.SelectedIndex = 1
                Case 3
                    代理人_金融機関種別.SelectedIndex = 2
                Case 4
                    代理人_金融機関種別.SelectedIndex = 3
            End Select
            代理人_支店名.Text = Rdr("代理人支店名").ToString
            Select Case Rdr("代理人支店種別")
                Case 1
                    代理人_支店種別.SelectedIndex = 0
                Case 2
                    代理人_支店種別.SelectedIndex = 1
                Case 3
                    代理人_支店種別.SelectedIndex = 2
                Case 4
                    代理人_支店種別.SelectedIndex = 3
                Case Else
                    代理人_支店種別.SelectedIndex = 4
            End Select
            代理人_金融機関CD.Text = Rdr("代理人金融機関ｺｰﾄﾞ").ToString
            代理人_支店CD.Text = Rdr("代理人支店ｺｰﾄﾞ").ToString
            代理人_口座番号.Text = Rdr("代理人口座番号").ToString
            代理人_口座名義人.Text = Rdr("代理人口座名義人").ToString
            代理人_口座名義人カナ.Text = Rdr("代理人口座名義人ﾌﾘｶﾞﾅ").ToString
        End If
        ' Closed before the child query because Cmd and Rdr are shared.
        Rdr.Close()

        '=====================
        ' M_機関（従事施術者）
        '=====================
        Dim Ctr_数 As Integer = 0
        Dim Ctr_内 As Integer = 0

        ' IndexNo n fills slot n-1, so IndexNo 3 fills Ctrl_施術者名(2). Ctr_数 counts the rows read,
        ' not the distinct slots filled.
        Cmd.CommandText = "SELECT * FROM [M_機関（従事施術者）] WHERE 機関ID=" & Int32.Parse(機関ID.Text)
        Rdr = Cmd.ExecuteReader()

        Do Until Rdr.Read = False
            Ctr_内 = CInt(Rdr("IndexNo") - 1)
            Ctrl_施術者名(Ctr_内).Text = Rdr("施術者名").ToString
            Ctrl_略称(Ctr_内).Text = Rdr("略称名").ToString
            Ctr_数 = Ctr_数 + 1
        Loop

        Rdr.Close()

        ' The count appears in full-width digits, so 3 shows as "３人".
        Btn_従事施術者.Text = "従事する施術者 （" & StrConv(Ctr_数.ToString, VbStrConv.Wide, 0) & "人）"

        StatusBarLabel.Text = ""

        ' Mode 3 keeps focus on 機関ID, enables only Btn_F11 and leaves the panels disabled. Mode 2
        ' locks the ID and opens the panels for editing.
        If Mid(処理区分.SelectedItem, 1, 1) = "3" Then
            Btn_F11.Enabled = True
            Sender.Focus()
            Sender.SelectAll()
        Else
            Btn_検索.Enabled = False
            Btn_F12.Enabled = True
            機関ID.Enabled = False
            lbl_機関ID.Enabled = False
            Panel.Enabled = True
            Chk_委任人.Enabled = True
            Btn_従事施術者.Enabled = True
            Panel_金融機関.Enabled = True
            Panel_代理人.Enabled = True
            機関コード.Focus()
        End If

        Exit Sub

' Escape returns the form to its starting step: the form is cleared, the ID is emptied and
' disabled, and the mode selector is reopened.
ESC_KUBUN:
        画面クリア()
        Btn_検索.Enabled = False
        機関ID.Text = ""
        機関ID.Enabled = False
        lbl_機関ID.Enabled = False
        処理区分.Enabled = True
        lbl_処理区分.Enabled = True
        処理区分.Focus()

    End Sub
    ''' <summary>
    ''' Any character that is neither a digit nor a control character is dropped. Backspace still
    ''' works.
    ''' </summary>
    Private Sub 機関ID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 機関ID.KeyPress

        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then e.Handled = True

    End Sub
    ''' <summary>
    ''' In mode 3, any edit to the ID clears the displayed record and disables Btn_F11, so F11 acts
    ''' only on the record loaded for the ID shown. Note that this handler reads 処理区分.Text rather
    ''' than SelectedItem.
    ''' </summary>
    Private Sub 機関ID_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 機関ID.TextChanged
        If Mid(処理区分.Text, 1, 1) = "3" Then
            Btn_F11.Enabled = False
            画面クリア()
        End If
    End Sub

    ''' <summary>
    ''' One Validated handler serves three postal fields. The sender's name picks the address box,
    ''' and any name other than the first two targets 代理人_住所.
    ''' </summary>
    Private Sub 郵便番号_Validated(ByVal Sender As Object, ByVal e As System.EventArgs) Handles 郵便番号.Validated, 代理人_郵便番号.Validated, 委任人_郵便番号.Validated
        Dim txb_所在地 As Object
        Dim 住所 As String = ""

        If Sender.name = "郵便番号" Then
            txb_所在地 = 所在地
        ElseIf Sender.name = "委任人_郵便番号" Then
            txb_所在地 = 委任人_住所
        Else
            txb_所在地 = 代理人_住所
        End If

        ' The lookup runs only for an 8-character code such as "123-4567" and only when the
        ' address box is blank, so an address already typed is never overwritten.
        If Len(Trim(Sender.Text)) = 8 And String.IsNullOrEmpty(txb_所在地.Text.trim) = True Then
            CmdZ.CommandText = "SELECT 住所 FROM [M_郵便番号] WHERE 郵便番号='" & Replace(Sender.Text, "'", "''") & "'"
            住所 = Convert.ToString(CmdZ.ExecuteScalar)

            ' An unknown code returns an empty string, which leaves the address blank.
            If String.IsNullOrEmpty(住所) = False Then
                txb_所在地.text = 住所
            End If
        End If

    End Sub

    '********************************
    ' 保健所登録区分 カラーチェンジ
    '********************************
    Private Sub Opt_保健所登録区分_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opt_保健所登録区分1.CheckedChanged
        ' Only Opt1 is wired to this handler. Checking either button flips Opt1's Checked state,
        ' so this one handler recolours both.
        If Opt_保健所登録区分1.Checked = True Then
            Opt_保健所登録区分1.ForeColor = Color.MediumBlue
            Opt_保健所登録区分2.ForeColor = SystemColors.ControlText
        Else
            Opt_保健所登録区分1.ForeColor = SystemColors.ControlText
            Opt_保健所登録区分2.ForeColor = Color.MediumBlue
        End If

    End Sub

    Private Sub Chk_委任人_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chk_委任人.CheckedChanged
        ' Checking the box disables the 委任人 panel. This mirrors the load, where a 委任人FLG of 0
        ' unchecks the box and enables the panel.
        If Chk_委任人.Checked = True Then
            Panel_委任人.Enabled = False
        Else
            Panel_委任人.Enabled = True
        End If

    End Sub

    '********************
    ' KeyDown - 県外番号
    '********************
    Private Sub 県外番号_KeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 県外番号2.KeyDown, 県外番号1.KeyDown
        Select Case e.KeyCode
            'Delキー
            Case Keys.Delete
                ' Delete clears the selection in whichever of the two combos raised the event.
                Sender.SelectedIndex = -1
        End Select

    End Sub

    Private Sub Btn_従事施術者_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_従事施術者.Click
        ' The modal sheet blocks until it closes, and then the names are recounted.
        F施術者シート.ShowDialog()

        Dim Ctr_数 As Integer = 0
        Dim Ctr_内 As Integer = 0

        ' Counts the non-empty names in slots 0–8, so the caption reflects edits made in the sheet
        ' rather than the database rows.
        For Ctr_内 = 0 To 8
            If String.IsNullOrEmpty(Ctrl_施術者名(Ctr_内).Text) = False Then
                Ctr_数 = Ctr_数 + 1
            End If
        Next

        Btn_従事施術者.Text = "従事する施術者 （" & StrConv(Ctr_数.ToString, VbStrConv.Wide, 0) & "人）"

    End Sub
    ''' <summary>
    ''' Acts only on TextBox senders. IME-disabled boxes select all their text so that typing
    ''' overwrites it, and other boxes put the caret at the end so that typing appends.
    ''' </summary>
    Private Sub TextBox_Enter(ByVal Sender As Object, ByVal e As System.EventArgs)

        If Sender.GetType() Is GetType(TextBox) Then
            If Sender.IMEMode = ImeMode.Disable Then
                Sender.SelectAll()
            Else
                Sender.SelectionStart = Sender.Text.Length
            End If
        End If

    End Sub


End Class
