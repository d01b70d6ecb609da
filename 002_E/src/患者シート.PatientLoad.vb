' Loads a saved patient record into this form and its sibling sheet forms when Enter or F1 is
' pressed in the 患者ID box. The ID is first checked and zero-padded, or picked through F患者Dialog.
' The main row of E_患者シート comes next, with a confirmation when its 機関ID differs from M機関ID. Then
' come the 往療 rows into M往療明細データ and the body-chart row, and, unless the 処理区分 item starts with
' "3", the 傷病/報告書, 保険証 and per-day 施術 rows. One shared Cmd and Rdr are reused in sequence, and
' each reader is closed before the next query runs. The K-prefixed shared variables are filled
' along the way, and mode "4" gets a new ID before the input panels are enabled.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System.Data.OleDb

Imports VB = Microsoft.VisualBasic

Partial Public Class 患者シート
    Inherits System.Windows.Forms.Form

#Region "患者ID Key Down"
    ''' <summary>
    ''' Only Enter and F1 go on to load data: Enter after validating the typed ID, F1 after a dialog
    ''' choice. Both leave the Select and fall through to the queries below. Escape resets the
    ''' screen and returns focus to 処理区分, and every other key returns at once.
    ''' </summary>
    Private Sub 患者ID_KeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 患者ID.KeyDown

        Select Case e.KeyCode

            Case Keys.Enter

                ' Blank input, or input that is not an integer, stops here. Other input is
                ' zero-padded to four digits, e.g. "12" becomes "0012", so it matches IDs numbered
                ' in the same format below.
                If String.IsNullOrEmpty(患者ID.Text.Trim) = True Then

                    MessageBox.Show("[患者ID]を確認して下さい。",
                                    "入力エラー",
                                    MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                    ' Returning here skips every query, so the form keeps whatever it showed
                    ' before the key press.
                    Exit Sub

                Else

                    Dim 入力ID As Integer
                    If Integer.TryParse(患者ID.Text.Trim, 入力ID) = False Then

                        MessageBox.Show("[患者ID]を確認して下さい。",
                                        "入力エラー",
                                        MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                        Exit Sub

                    End If

                    患者ID.Text = String.Format("{0:D4}", 入力ID)

                End If

            ' 検索結果CD is cleared before the dialog opens, so a non-empty value after ShowDialog
            ' returns can only have been set while the dialog was open. That value becomes the ID
            ' to load, without the zero-padding applied on Enter.
            Case Keys.F1

                検索結果CD = ""
                Call F患者Dialog.ShowDialog()
                ' Lets the form repaint after the modal dialog closes and before the database work
                ' starts.
                Application.DoEvents()

                If String.IsNullOrEmpty(検索結果CD.Trim) = False Then

                    患者ID.Text = 検索結果CD

                Else

                    ' When no ID came back from the dialog, focus returns to the ID box and
                    ' nothing is loaded.
                    Sender.Focus()
                    Exit Sub

                End If

            Case Keys.Escape

                ' Besides clearing the screen, this locks the ID box and its buttons and
                ' re-enables 処理区分, so a processing mode must be chosen again before another ID can
                ' be entered.
                Call 画面クリア()

                患者ID.Text = ""
                患者ID.Enabled = False
                lbl_患者ID.Enabled = False
                Btn_検索.Enabled = False
                Btn_削除.Enabled = False

                処理区分.Enabled = True
                処理区分.Focus()

                Exit Sub

            Case Else

                Exit Sub

        End Select


        ' DoEvents lets the status text paint before ExecuteReader blocks the UI thread.
        ToolStripStatusLabel.Text = "患者データ 読込中..."
        Application.DoEvents()

        ' The ID is compared as text, so the padded form matters: "12" would not match a stored
        ' "0012".
        Cmd.CommandText = "SELECT * FROM [E_患者シート] WHERE (患者ID='" & 患者ID.Text & "')"

        ' Cmd and Rdr are shared members reused by every section of this method. Each section must
        ' close Rdr before the next ExecuteReader is issued on the same command.
        Rdr = Cmd.ExecuteReader

        ' The Finally block also runs on the early Exit Sub paths inside this Try, so the reader
        ' is closed however this section ends.
        Try

        If Rdr.HasRows = False Then

            Rdr.Close()
            MessageBox.Show("該当する[患者ID]は登録されていません。",
                            "入力エラー",
                            MessageBoxButtons.OK, MessageBoxIcon.Error)

            ToolStripStatusLabel.Text = ""

            Exit Sub

        End If

        ' Only the first matching row is read; any further rows with the same ID are ignored.
        Rdr.Read()

        ' 施設ID（他の施設が操作している患者データか？）
        If Rdr("機関ID") <> M機関ID Then

            ' Button2 (No) is the default button, so pressing Enter through the prompt cancels the
            ' load instead of continuing.
            If MessageBox.Show("この患者データは、他の施術者が管理しています。" & vbCrLf &
                               "患者データの読込を続行しますか？",
                               "機関ID",
                               MessageBoxButtons.YesNo,
                               MessageBoxIcon.Question,
                               MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then

                Rdr.Close()

                ToolStripStatusLabel.Text = ""

                患者ID.SelectAll()

                Exit Sub

            End If

        End If

        '-----------------------------------------------------------
        ' 患者シート
        '-----------------------------------------------------------

        患者名.Text = Rdr("患者名").ToString
        カナ.Text = Rdr("ﾌﾘｶﾞﾅ").ToString

        ' Only the value 1 changes the radio buttons; any other value leaves them as they already
        ' were.
        If Rdr("性別") = 1 Then Opt_女性.Checked = True

        年号.SelectedValue = Rdr("生年月日（年号）")

        ' A stored 0 leaves the field untouched instead of writing "0". For example, year 0 with
        ' month 5 shows only the month.
        If Rdr("生年月日（年）") > 0 Then 年.Text = Rdr("生年月日（年）")
        If Rdr("生年月日（月）") > 0 Then 月.Text = Rdr("生年月日（月）")
        If Rdr("生年月日（日）") > 0 Then 日.Text = Rdr("生年月日（日）")

        年齢.Text = Rdr("年齢").ToString
        続柄.Text = Rdr("続柄").ToString

        If Rdr("世帯主でない本人") = 1 Then Chk_世帯主でない本人.Checked = True

        保険種別.SelectedValue = Rdr("保険種別ｺｰﾄﾞ")

        ' Each stored code selects one burden option: 0, 1, 2, 3, 4 and 9 map in the order listed.
        ' Any other code leaves every option as it was.
        Select Case Rdr("負担割合")

            Case 0 : Opt_高齢負担1割.Checked = True
            Case 1 : Opt_高齢負担3割.Checked = True
            Case 2 : Opt_負担3割.Checked = True
            Case 3 : Opt_負担2割.Checked = True
            Case 4 : Opt_高齢負担2割.Checked = True
            Case 9 : Opt_負担なし.Checked = True

        End Select

        まる福.SelectedValue = Rdr("まる福種別")

        Select Case Rdr("（まる福）自己負担")
            Case 0 : Opt_自己負担なし.Checked = True
            Case 1 : Opt_自己負担1割.Checked = True
            Case 2 : Opt_自己負担額.Checked = True

        End Select

        ' A zero amount leaves the 自己負担額 box empty.
        If Rdr("（まる福）自己負担額") > 0 Then 自己負担額.Text = Rdr("（まる福）自己負担額")

        ' 施術種別 0 fills the massage controls and 1 fills the acupuncture controls; other values
        ' fill neither.
        If Rdr("施術種別") = 0 Then

            Opt_マッサージ.Checked = True
            マッサージ部位数.SelectedIndex = Rdr("ﾏｯｻｰｼﾞ部位数")
            マッサージ部位数2.SelectedIndex = Rdr("ﾏｯｻｰｼﾞ部位数2")

            ' 温罨法等 codes 1 and 2 select the item at the same index, and every other value falls
            ' back to index 0.
            Select Case Rdr("温罨法等")
                Case 1 : 温罨法等.SelectedIndex = 1
                Case 2 : 温罨法等.SelectedIndex = 2
                Case Else : 温罨法等.SelectedIndex = 0
            End Select

        ElseIf Rdr("施術種別") = 1 Then

            Opt_鍼灸.Checked = True

            ' A code of 0 or less leaves the previous selection in place.
            If Rdr("鍼灸施術内容ｺｰﾄﾞ") > 0 Then

                鍼灸施術内容.SelectedValue = Rdr("鍼灸施術内容ｺｰﾄﾞ")

            End If

            ' 鍼灸電療 holds one flag per character: position 1 is 電気針, 2 is 電気温灸器 and 3 is 電気光線器具.
            ' For example, "101" checks the first and third boxes. Under Option Strict Off, each
            ' character is compared numerically with 1.
            If Mid(Rdr("鍼灸電療"), 1, 1) = 1 Then Chk_電気針.Checked = True
            If Mid(Rdr("鍼灸電療"), 2, 1) = 1 Then Chk_電気温灸器.Checked = True
            If Mid(Rdr("鍼灸電療"), 3, 1) = 1 Then Chk_電気光線器具.Checked = True

        End If

        ' This option is tested again in the 施術 section below, so it must be set before that loop
        ' runs.
        If Rdr("往療種別") = 1 Then Opt_往療あり.Checked = True

        往療理由.Text = Rdr("往療理由").ToString

        ' Any code above zero checks the matching reason box; the code value itself is not shown.
        If Rdr("往療理由ｺｰﾄﾞ1") > 0 Then Chk_往療理由1.Checked = True
        If Rdr("往療理由ｺｰﾄﾞ2") > 0 Then Chk_往療理由2.Checked = True
        If Rdr("往療理由ｺｰﾄﾞ3") > 0 Then Chk_往療理由3.Checked = True

        ' FormatNumber keeps one decimal place with no digit grouping, so 12 shows as "12.0" and
        ' 1234.5 as "1234.5". The 施術所 distance check further down parses this text back.
        If Rdr("施術所距離") > 0 Then 施術所_距離.Text = FormatNumber(Rdr("施術所距離"), 1, True, False, False)
        If Rdr("施術所特別地域FLG") = 1 Then 施術所_特別地域.Checked = True

        If Rdr("連続発行FLG") = 1 Then 連続発行FLG.Checked = True

        '----------------------------------------------
        ' 共有変数 [領収書発行日付]

        Dim r_年号 As String = Rdr("領収書（年号）").ToString
        ' The receipt date parts are kept as strings in the K-prefixed shared variables, not in
        ' controls on this form.
        Dim r_年 As String = Rdr("領収書（年）").ToString
        Dim r_月 As String = Rdr("領収書（月）").ToString
        Dim r_日 As String = Rdr("領収書（日）").ToString

        K領収書年号 = r_年号
        K領収書年 = r_年
        K領収書月 = r_月
        K領収書日 = r_日
        '------------------------------------------------

        If Rdr("領収書（その他）") > 0 Then K領収書その他 = FormatNumber(Rdr("領収書（その他）"), 0, True, , True)
        K領収書その他名称 = Rdr("領収書（その他名称）").ToString

        ' This flag goes into a shared variable that no control on this form shows.
        K申請者名印字FLG = Rdr("申請者名印字FLG")

        ' 転帰 is stored 1-based and the combo index is 0-based, so a stored 1 selects the first
        ' item.
        F施術シート.転帰.SelectedIndex = Rdr("転帰") - 1

        If IsDate(Rdr("集計月度")) = True Then

            ' Only a value that IsDate accepts is parsed. The label is built from the era and year
            ' formatted with CI_jaJP, then "年", the month number and "月分".
            Dim JD As Date = Date.Parse(Rdr("集計月度"))
            F施術シート.集計月度.Text = JD.ToString("ggy", CI_jaJP) & "年" & Rdr("集計月度").Month & "月分"

        End If

        F施術シート.提出回数.Text = Rdr("レセプト回数")

        ' 返戻FLG 1 checks the 返戻会 box and 2 checks the 返戻保 box; any other value checks neither.
        If Rdr("返戻FLG") = 1 Then F施術シート.Chk_返戻会.Checked = True
        If Rdr("返戻FLG") = 2 Then F施術シート.Chk_返戻保.Checked = True

        If Rdr("初検料FLG") = 1 Then F施術シート.Chk_初検料.Checked = True
        If Rdr("施術終了FLG") = 1 Then F施術シート.Chk_施術終了.Checked = True

        ' 同意区別 codes 0, 1 and 2 select the consent-document option on F傷病シート; other codes select
        ' none.
        Select Case Rdr("同意区別")

            Case 0 : F傷病シート.Opt_同意書.Checked = True
            Case 1 : F傷病シート.Opt_診断書.Checked = True
            Case 2 : F傷病シート.Opt_その他.Checked = True

        End Select

        ' 保険証シートへ表示
        F保険証シート.福祉番号.Text = Rdr("（まる福）福祉番号").ToString
        F保険証シート.市町村名.Text = Rdr("（まる福）市町村名").ToString
        F保険証シート.受給者番号.Text = Rdr("（まる福）受給者番号").ToString

        Rdr.Close()

        Finally
            ' Rdr is normally closed just above; this check only matters when an Exit Sub or an
            ' exception leaves the Try early.
            If Not Rdr.IsClosed Then Rdr.Close()
        End Try

        '-----------------------------------------------------------------
        ' 患者シート（往療）
        '-----------------------------------------------------------------

        Dim cnt As Integer = 0

        ' Up to 15 rows are read, in 行 order, into M往療明細データ from index 0 upward, so array position
        ' follows the 行 order.
        Cmd.CommandText = "SELECT TOP 15 * FROM [E_患者シート（往療）]" &
                            " WHERE (患者ID='" & 患者ID.Text & "') ORDER BY 行"

        Rdr = Cmd.ExecuteReader

        Do Until Rdr.Read = False

            M往療明細データ(cnt).往療ID = Rdr("往療ID").ToString
            M往療明細データ(cnt).前患家名 = Rdr("前患家名").ToString
            M往療明細データ(cnt).住所 = Rdr("住所").ToString
            ' Distances are stored as one-decimal text, for example 3 becomes "3.0", and are
            ' parsed back with Decimal.TryParse in the 施術 section.
            M往療明細データ(cnt).距離 = FormatNumber(Rdr("距離"), 1, True, False, False)
            M往療明細データ(cnt).特別地域 = Rdr("特別地域FLG")

            cnt += 1

        Loop

        Rdr.Close()

        ' Calls the scroll bar's ValueChanged handler directly, with no event arguments, once
        ' M往療明細データ has been filled.
        Call VScrollBar_ValueChanged(VScrollBar, Nothing)

        '-----------------------------------------------------------------
        ' 患者シート（人体図）
        '-----------------------------------------------------------------

        ToolStripStatusLabel.Text = "人体図データ 読込中..."
        Application.DoEvents()

        Cmd.CommandText = "SELECT * FROM [E_患者シート（人体図）] WHERE (患者ID='" & 患者ID.Text & "')"

        Rdr = Cmd.ExecuteReader

        If Rdr.HasRows = True Then

            Rdr.Read()

            ' First pass over the body chart: each region flagged 1 gets its checkbox ticked and
            ' its shape's FillStyle set to 2.
            If Rdr("前右腕") = 1 Then Chk_前右腕.Checked = True : Shape_前右腕.FillStyle = 2
            If Rdr("前右足") = 1 Then Chk_前右足.Checked = True : Shape_前右足.FillStyle = 2
            If Rdr("前体幹") = 1 Then Chk_前体幹.Checked = True : Shape_前体幹.FillStyle = 2
            If Rdr("前左腕") = 1 Then Chk_前左腕.Checked = True : Shape_前左腕.FillStyle = 2
            If Rdr("前左足") = 1 Then Chk_前左足.Checked = True : Shape_前左足.FillStyle = 2

            If Rdr("後左腕") = 1 Then Chk_後左腕.Checked = True : Shape_後左腕.FillStyle = 2
            If Rdr("後左足") = 1 Then Chk_後左足.Checked = True : Shape_後左足.FillStyle = 2
            If Rdr("後左肩") = 1 Then Chk_後左肩.Checked = True : Shape_後左肩.FillStyle = 2
            If Rdr("後首") = 1 Then Chk_後首.Checked = True : Shape_後首.FillStyle = 2
            If Rdr("後体幹") = 1 Then Chk_後体幹.Checked = True : Shape_後体幹.FillStyle = 2
            If Rdr("後腰") = 1 Then Chk_後腰.Checked = True : Shape_後腰.FillStyle = 2
            If Rdr("後右肩") = 1 Then Chk_後右肩.Checked = True : Shape_後右肩.FillStyle = 2
            If Rdr("後右腕") = 1 Then Chk_後右腕.Checked = True : Shape_後右腕.FillStyle = 2
            If Rdr("後右足") = 1 Then Chk_後右足.Checked = True : Shape_後右足.FillStyle = 2

            ' The second set of flags runs after the first pass, so 人体図FillColor receives the
            ' primary checkbox and shape in their already-updated state.
            If Rdr("前右腕2") = 1 Then Chk_前右腕2.Checked = True : 人体図FillColor(Chk_前右腕, Shape_前右腕)
            If Rdr("前右足2") = 1 Then Chk_前右足2.Checked = True : 人体図FillColor(Chk_前右足, Shape_前右足)
            If Rdr("前体幹2") = 1 Then Chk_前体幹2.Checked = True : 人体図FillColor(Chk_前体幹, Shape_前体幹)
            If Rdr("前左腕2") = 1 Then Chk_前左腕2.Checked = True : 人体図FillColor(Chk_前左腕, Shape_前左腕)
            If Rdr("前左足2") = 1 Then Chk_前左足2.Checked = True : 人体図FillColor(Chk_前左足, Shape_前左足)

            If Rdr("後左腕2") = 1 Then Chk_後左腕2.Checked = True : 人体図FillColor(Chk_後左腕, Shape_後左腕)
            If Rdr("後左足2") = 1 Then Chk_後左足2.Checked = True : 人体図FillColor(Chk_後左足, Shape_後左足)
            If Rdr("後左肩2") = 1 Then Chk_後左肩2.Checked = True : 人体図FillColor(Chk_後左肩, Shape_後左肩)
            If Rdr("後首2") = 1 Then Chk_後首2.Checked = True : 人体図FillColor(Chk_後首, Shape_後首)
            If Rdr("後体幹2") = 1 Then Chk_後体幹2.Checked = True : 人体図FillColor(Chk_後体幹, Shape_後体幹)
            If Rdr("後腰2") = 1 Then Chk_後腰2.Checked = True : 人体図FillColor(Chk_後腰, Shape_後腰)
            If Rdr("後右肩2") = 1 Then Chk_後右肩2.Checked = True : 人体図FillColor(Chk_後右肩, Shape_後右肩)
            If Rdr("後右腕2") = 1 Then Chk_後右腕2.Checked = True : 人体図FillColor(Chk_後右腕, Shape_後右腕)
            If Rdr("後右足2") = 1 Then Chk_後右足2.Checked = True : 人体図FillColor(Chk_後右足, Shape_後右足)

            ' Repaints the panel after the shape changes so the body chart shows the loaded
            ' regions.
            Panel右.Refresh()

            If Rdr("変形徒手（右上肢）") = 1 Then Chk_右上肢.Checked = True
            If Rdr("変形徒手（左上肢）") = 1 Then Chk_左上肢.Checked = True
            If Rdr("変形徒手（右下肢）") = 1 Then Chk_右下肢.Checked = True
            If Rdr("変形徒手（左下肢）") = 1 Then Chk_左下肢.Checked = True

        End If

        ' When the body-chart table has no row, the chart is left unchanged and only the reader is
        ' closed.
        Rdr.Close()

        '-----------------------------------------------------------------
        ' 傷病情報ボタンが「無効」の時は、これで終わり
        '-----------------------------------------------------------------

        If Mid(処理区分.SelectedItem, 1, 1) = "3" Then

            ' For a 処理区分 item starting with "3", loading stops after the body chart. The 傷病, 保険証
            ' and 施術 data are not read, the panels are not enabled, and only the delete button is
            ' turned on.
            ToolStripStatusLabel.Text = ""
            Btn_削除.Enabled = True
            患者ID.SelectAll()

            Exit Sub

        End If

        '-----------------------------------------------------------------
        ' 傷病シート
        '-----------------------------------------------------------------

        ToolStripStatusLabel.Text = "傷病データ 読込中..."
        Application.DoEvents()

        ' The same row of this table also fills F報告書シート further down.
        Cmd.CommandText = "SELECT * FROM [E_患者シート（傷病）] WHERE (患者ID='" & 患者ID.Text & "')"

        Rdr = Cmd.ExecuteReader

        If Rdr.HasRows = True Then

            Rdr.Read()

            With F傷病シート

                ' The onset date goes both to the controls and to the K発病 shared variables, all as
                ' text.
                .発病年号.Text = Rdr("発病年月日（年号）").ToString
                .発病年.Text = Rdr("発病年月日（年）").ToString
                .発病月.Text = Rdr("発病年月日（月）").ToString
                .発病日.Text = Rdr("発病年月日（日）").ToString

                K発病年号 = Rdr("発病年月日（年号）").ToString
                K発病年 = Rdr("発病年月日（年）").ToString
                K発病月 = Rdr("発病年月日（月）").ToString
                K発病日 = Rdr("発病年月日（日）").ToString

                .初療年号.Text = Rdr("初療年月日（年号）").ToString
                ' As with the birth date, a zero date part leaves its box blank.
                If Rdr("初療年月日（年）") > 0 Then .初療年.Text = Rdr("初療年月日（年）").ToString
                If Rdr("初療年月日（月）") > 0 Then .初療月.Text = Rdr("初療年月日（月）").ToString
                If Rdr("初療年月日（日）") > 0 Then .初療日.Text = Rdr("初療年月日（日）").ToString

                .傷病名.Text = Rdr("傷病名").ToString
                .傷病名その他.Text = Rdr("傷病名（その他）").ToString
                .傷病名付記.Text = Rdr("傷病名（付記）").ToString

                .主要症状.Text = Rdr("主要症状").ToString
                ' Stored 1-based and shifted by one for the 0-based combo index.
                .業務上外.SelectedIndex = Rdr("業務上外第三者") - 1
                .業務上その他.Text = Rdr("業務上その他").ToString
                .発病の原因.Text = Rdr("発病原因及びその経過").ToString
                .レセプト摘要.Text = Rdr("ﾚｾﾌﾟﾄ摘要").ToString
                .既往症.Text = Rdr("既往症").ToString
                .症状.Text = Rdr("症状").ToString
                .経過等1.Text = Rdr("経過等1").ToString
                .経過等2.Text = Rdr("経過等2").ToString
                .施術録備考.Text = Rdr("施術録備考").ToString

                F施術シート.経過所見.Text = Rdr("施術経過所見").ToString

                .同意医師名.Text = Rdr("同意医師名").ToString
                .同意フリガナ.Text = Rdr("同意医師ｶﾅ").ToString
                .同意病院名.Text = Rdr("同意病院名").ToString
                .同意住所.Text = Rdr("同意所在地").ToString

                ' 同意年月日（年号）、プルダウン項目へ無ければを追加
                If .同意年号.FindString(Rdr("同意年月日（年号）").ToString) < 0 Then
                    ' FindString matches items that start with the given text, so the era is added
                    ' only when no item starts with it. Adding it first lets the Text assignment
                    ' below show an era missing from the preset list.
                    .同意年号.Items.Add(Rdr("同意年月日（年号）").ToString)
                End If

                .同意年号.Text = Rdr("同意年月日（年号）").ToString
                If Rdr("同意年月日（年）") > 0 Then .同意年.Text = Rdr("同意年月日（年）")
                If Rdr("同意年月日（月）") > 0 Then .同意月.Text = Rdr("同意年月日（月）")
                If Rdr("同意年月日（日）") > 0 Then .同意日.Text = Rdr("同意年月日（日）")

                ' 同意書有効期間_自（年号）、プルダウン項目へ無ければを追加
                If .同意自年号.FindString(Rdr("同意要加療期間_自（年号）").ToString) < 0 Then
                    .同意自年号.Items.Add(Rdr("同意要加療期間_自（年号）").ToString)
                End If

                .同意自年号.Text = Rdr("同意要加療期間_自（年号）").ToString
                If Rdr("同意要加療期間_自（年）") > 0 Then .同意自年.Text = Rdr("同意要加療期間_自（年）")
                If Rdr("同意要加療期間_自（月）") > 0 Then .同意自月.Text = Rdr("同意要加療期間_自（月）")
                If Rdr("同意要加療期間_自（日）") > 0 Then .同意自日.Text = Rdr("同意要加療期間_自（日）")

                ' 同意書有効期間_至（年号）、プルダウン項目へ無ければを追加
                If .同意至年号.FindString(Rdr("同意要加療期間_至（年号）").ToString) < 0 Then
                    .同意至年号.Items.Add(Rdr("同意要加療期間_至（年号）").ToString)
                End If

                .同意至年号.Text = Rdr("同意要加療期間_至（年号）").ToString
                If Rdr("同意要加療期間_至（年）") > 0 Then .同意至年.Text = Rdr("同意要加療期間_至（年）")
                If Rdr("同意要加療期間_至（月）") > 0 Then .同意至月.Text = Rdr("同意要加療期間_至（月）")
                If Rdr("同意要加療期間_至（日）") > 0 Then .同意至日.Text = Rdr("同意要加療期間_至（日）")

                '-------------------------------------------------------------
                ' 共用変数
                K加療期間許可FLG = Rdr("加療期間許可FLG")

                ' Only the value 1 checks the box; any other value, including 0, unchecks it.
                .Chk_同意期間指定.Checked = IIf(Rdr("同意期間の指定FLG") = 1, True, False)
                '-------------------------------------------------------------

                .状態_評価年号.Text = Rdr("評価日（年号）").ToString
                If Rdr("評価日（年）") > 0 Then .状態_評価年.Text = Rdr("評価日（年）").ToString
                If Rdr("評価日（月）") > 0 Then .状態_評価月.Text = Rdr("評価日（月）").ToString
                If Rdr("評価日（日）") > 0 Then .状態_評価日.Text = Rdr("評価日（日）").ToString

                If Rdr("症状（筋麻痺）") = 1 Then .状態_chk_筋麻痺.Checked = True
                If Rdr("症状（関節拘縮）") = 1 Then .状態_chk_関節拘縮.Checked = True
                .状態_症状その他.Text = Rdr("症状（その他）").ToString

                ' These codes are used directly as 0-based combo indexes, so each stored value
                ' must lie within the combo's item range.
                .状態_寝返り.SelectedIndex = Rdr("基本動作（寝返り）")
                .状態_起き上がり.SelectedIndex = Rdr("基本動作（起き上がり）")
                .状態_座位.SelectedIndex = Rdr("基本動作（座位）")
                .状態_立ち上がり.SelectedIndex = Rdr("基本動作（立ち上がり）")
                .状態_立位.SelectedIndex = Rdr("基本動作（立位）")

                .状態_痛みの強さ.SelectedIndex = Rdr("痛みの強さ")

                ' Codes 1 and 2 select an evaluation option; any other value leaves both
                ' unchecked.
                Select Case Rdr("前月の評価")
                    Case 1 : .状態_Opt_評価無し.Checked = True
                    Case 2 : .状態_Opt_評価有り.Checked = True
                End Select

                .状態_改善変化.SelectedIndex = Rdr("改善の変化")
                .状態_必要な理由.Text = Rdr("必要な理由").ToString

            End With

            '-------------------------------------------------------------
            ' 患者シート（報告書）
            '-------------------------------------------------------------

            With F報告書シート

                ' The report-issue section reads the same 傷病 row, still inside the HasRows check.
                If Rdr("施術報告書交付FLG") = 1 Then .chk_交付.Checked = True

                .交付年号.Text = Rdr("交付日（年号）").ToString
                If Rdr("交付日（年）") > 0 Then .交付年.Text = Rdr("交付日（年）").ToString
                If Rdr("交付日（月）") > 0 Then .交付月.Text = Rdr("交付日（月）").ToString
                If Rdr("交付日（日）") > 0 Then .交付日.Text = Rdr("交付日（日）").ToString

                ' 「前回交付日（年号）」がプルダウン項目に無ければ追加
                If .前回交付年号.FindString(Rdr("前回交付日（年号）").ToString) < 0 Then
                    ' Same add-if-missing step as the consent eras, so a stored era outside the
                    ' preset list can still be shown. The previous issue date has no day part.
                    .前回交付年号.Items.Add(Rdr("前回交付日（年号）").ToString)
                End If

                .前回交付年号.Text = Rdr("前回交付日（年号）").ToString
                If Rdr("前回交付日（年）") > 0 Then .前回交付年.Text = Rdr("前回交付日（年）").ToString
                If Rdr("前回交付日（月）") > 0 Then .前回交付月.Text = Rdr("前回交付日（月）").ToString

                .施術報告内容.Text = Rdr("施術報告書（内容）").ToString
                .施術報告傷病名.Text = Rdr("施術報告書（傷病名）").ToString
                .施術報告平均.Text = Rdr("施術報告書（平均）").ToString
                .施術報告経過.Text = Rdr("施術報告書（経過）").ToString
                .施術報告特記.Text = Rdr("施術報告書（特記）").ToString

                ' The 高診 request date and the 再同意 request date below follow the same rule: the era
                ' as text, and parts above zero only.
                .高診年号.Text = Rdr("高診依頼日（年号）").ToString
                If Rdr("高診依頼日（年）") > 0 Then .高診年.Text = Rdr("高診依頼日（年）").ToString
                If Rdr("高診依頼日（月）") > 0 Then .高診月.Text = Rdr("高診依頼日（月）").ToString
                If Rdr("高診依頼日（日）") > 0 Then .高診日.Text = Rdr("高診依頼日（日）").ToString
                .高診症状.Text = Rdr("高診依頼（症状）").ToString

                .再同意年号.Text = Rdr("再同意依頼日（年号）").ToString
                If Rdr("再同意依頼日（年）") > 0 Then .再同意年.Text = Rdr("再同意依頼日（年）").ToString
                If Rdr("再同意依頼日（月）") > 0 Then .再同意月.Text = Rdr("再同意依頼日（月）").ToString
                If Rdr("再同意依頼日（日）") > 0 Then .再同意日.Text = Rdr("再同意依頼日（日）").ToString

                .再同意補足.Text = Rdr("再同意依頼（補足）").ToString

            End With

        End If

        ' With no 傷病 row, F傷病シート and F報告書シート keep their previous contents.
        Rdr.Close()

        '-----------------------------------------------------------------
        ' 患者シート（保険証）
        '-----------------------------------------------------------------

        ToolStripStatusLabel.Text = "保険証データ 読込中..."
        Application.DoEvents()

        ' The 保険証 table gives the insured person's and the patient's address details for F保険証シート.
        Cmd.CommandText = "SELECT * FROM [E_患者シート（保険証）] WHERE (患者ID='" & 患者ID.Text & "')"

        Rdr = Cmd.ExecuteReader

        If Rdr.HasRows = True Then

            Rdr.Read()

            With F保険証シート

                .保険者番号.Text = Rdr("保険者番号").ToString
                .保険者名.Text = Rdr("保険者名").ToString
                .後高_市町村名.Text = Rdr("市町村名").ToString
                .所在地.Text = Rdr("保険者所在地").ToString

                .記号.Text = Rdr("被保険者証記号").ToString
                .番号.Text = Rdr("被保険者証番号").ToString
                .氏名.Text = Rdr("被保険者名").ToString
                .カナ.Text = Rdr("被保険者ｶﾅ").ToString

                ' The insured person's sex is handled like the patient's: only 1 changes the
                ' option.
                If Rdr("性別") = 1 Then .Opt_女性.Checked = True

                ' The era is chosen by its stored code through SelectedValue, not by the era text.
                .年号.SelectedValue = Rdr("生年月日（年号ｺｰﾄﾞ）")
                If Rdr("生年月日（年）") > 0 Then .年.Text = Rdr("生年月日（年）").ToString
                If Rdr("生年月日（月）") > 0 Then .月.Text = Rdr("生年月日（月）").ToString
                If Rdr("生年月日（日）") > 0 Then .日.Text = Rdr("生年月日（日）").ToString

                .郵便番号.Text = Rdr("郵便番号").ToString
                .住所.Text = Rdr("住所").ToString
                .住所カナ.Text = Rdr("住所ｶﾅ").ToString
                .電話番号.Text = Rdr("電話番号").ToString

                .資格年号.Text = Rdr("資格取得（年号）").ToString
                If Rdr("資格取得（年）") > 0 Then .資格年.Text = Rdr("資格取得（年）").ToString
                If Rdr("資格取得（月）") > 0 Then .資格月.Text = Rdr("資格取得（月）").ToString
                If Rdr("資格取得（日）") > 0 Then .資格日.Text = Rdr("資格取得（日）").ToString

                .事業所名称.Text = Rdr("事業所の名称").ToString
                .事業所所在地.Text = Rdr("事業所の所在地").ToString

                .患者_郵便番号.Text = Rdr("患者郵便番号").ToString
                .患者_住所.Text = Rdr("患者住所").ToString
                .患者_住所カナ.Text = Rdr("患者住所ｶﾅ").ToString
                .患者_電話番号.Text = Rdr("患者電話番号").ToString

            End With

        End If

        ' A missing 保険証 row leaves F保険証シート as it was.
        Rdr.Close()

        '-----------------------------------------------------------------
        ' 患者シート（施術）
        '-----------------------------------------------------------------

        ToolStripStatusLabel.Text = "施術データ 読込中..."
        Application.DoEvents()

        With F施術シート

            ' 施術データの読込中は、[経過所見]欄の印字をしない
            .画面制御FLG.Text = "1"

            ' This is the zero-based index of the month's last day. For example, if M月度 falls in a
            ' 30-day month, it is 29 and the loops cover day controls 0 to 29. M月度 must parse as a
            ' date.
            Dim M月の末日 As Integer = Date.DaysInMonth(Date.Parse(M月度).Year, Date.Parse(M月度).Month) - 1

            For i As Integer = 0 To M月の末日

                ' Every day's combo is rebuilt with "－" at index 0 and "施術所" at index 1.
                ' Patient-house names are appended after them, so index 2 onward follows M往療明細データ
                ' order.
                .Ctrl_前患家名(i).Items.Clear()
                .Ctrl_前患家名(i).Items.Add("－")
                .Ctrl_前患家名(i).Items.Add("施術所")

            Next

            ' Only entries with a non-empty 前患家名 are added, each to every day's list in array
            ' order.
            For i As Integer = 0 To 15

                For j As Integer = 0 To M月の末日

                    If String.IsNullOrEmpty(M往療明細データ(i).前患家名) = False Then

                        .Ctrl_前患家名(j).Items.Add(M往療明細データ(i).前患家名)

                    End If

                Next

            Next

            Cmd.CommandText = "SELECT * FROM [E_患者シート（施術）] WHERE (患者ID='" & 患者ID.Text & "')"

            Rdr = Cmd.ExecuteReader

            If Rdr.HasRows = True Then

                Rdr.Read()

                For i As Integer = 0 To M月の末日

                    ' The day columns are suffixed 1-based, so i = 0 reads 施術A1, 施術B1 and so on.
                    Dim d As Integer = i + 1

                    ' 月度毎設定：全日数分
                    ' 施術実施日：A又はB

                    If Rdr("施術A" & d) >= 1 OrElse Rdr("施術B" & d) = 1 Then

                        ' A day counts as worked when 施術A is 1 or more or 施術B is exactly 1. Only
                        ' such days are coloured and have their B, C, visit and practitioner
                        ' fields read. A 施術C flag on a day with neither A nor B is not shown.
                        .Ctrl_日(i).BackColor = Color.LightGreen

                        ' 施術A
                        If Rdr("施術A" & d) >= 1 Then

                            .Ctrl_施術A(i).Checked = True
                            .Ctrl_施術A(i).Font = New Font(.KH施術.Font.Name, 13, FontStyle.Bold)
                            .Ctrl_施術A(i).BackColor = Color.Orange

                            ' コメント（請求書の施術内容欄に印字）
                            .Ctrl_施術FLG(i).Text = Rdr("施術A" & d).ToString

                        End If

                        ' 施術B
                        If Rdr("施術B" & d) = 1 Then

                            .Ctrl_施術B(i).Checked = True
                            .Ctrl_施術B(i).Font = New Font(.KH施術.Font.Name, 13, FontStyle.Bold)
                            .Ctrl_施術B(i).BackColor = Color.Orange

                        End If


                        ' 施術C
                        If Rdr("施術C" & d) = 1 Then

                            .Ctrl_施術C(i).Checked = True
                            .Ctrl_施術C(i).Font = New Font(.KH施術.Font.Name, 13, FontStyle.Bold)
                            .Ctrl_施術C(i).BackColor = Color.Orange

                        End If

                        ' 往療がある場合
                        If Opt_往療あり.Checked = True Then

                            ' 前患家名
                            .Ctrl_前患家名(i).Visible = True

                            ' When the stored name matches a combo item, setting Text selects it.
                            ' A blank name clears the selection to -1.
                            If String.IsNullOrEmpty(Rdr("前患家名" & d).ToString) = True Then

                                .Ctrl_前患家名(i).SelectedIndex = -1

                            Else

                                .Ctrl_前患家名(i).Text = Rdr("前患家名" & d).ToString

                            End If

                            ' Index 0 ("－") keeps the LightGreen set above, any real choice (index
                            ' 1 or more) turns the day Khaki, and no selection turns it IndianRed.
                            If .Ctrl_前患家名(i).SelectedIndex > 0 Then

                                .Ctrl_日(i).BackColor = Color.Khaki

                            ElseIf .Ctrl_前患家名(i).SelectedIndex < 0 Then

                                .Ctrl_日(i).BackColor = Color.IndianRed

                            End If


                            ' 訪問施術
                            ' [前患家名]が選択されている、その時のみ（前患家名=短縮ID）
                            If .Ctrl_前患家名(i).SelectedIndex > 0 Then

                                ' The combo index maps to the distance source by subtracting one.
                                ' Index 1 ("施術所") gives 0 and uses 施術所_距離. Index 3 gives 2 and
                                ' reads M往療明細データ(1), the second detail row.
                                Dim M明細No As Integer = .Ctrl_前患家名(i).SelectedIndex - 1
                                Dim M距離 As Decimal = 0

                                If M明細No = 0 Then

                                    ' [Select Case 0]：施術所のケース
                                    Decimal.TryParse(施術所_距離.Text, M距離)

                                Else

                                    ' [Select Case 1~]：往療施術の場合
                                    Decimal.TryParse(M往療明細データ(M明細No - 1).距離, M距離)

                                End If

                                ' [M距離]が０より大きい場合は、[訪問施術]を表示
                                If M距離 > 0 Then

                                    ' A distance that fails to parse stays 0, so the visit control
                                    ' stays hidden for that day.
                                    .Ctrl_訪問(i).Visible = True

                                    If Rdr("訪問施術" & d) > 0 Then

                                        ' [訪問施術]をO.ｎに設定
                                        .Ctrl_訪問(i).Checked = True

                                        ' Codes 1 to 4 set the label and take the colour from the
                                        ' matching HK訪問色 sample control. A higher code still
                                        ' checks the box but keeps the existing text and colour.
                                        Select Case Rdr("訪問施術" & d)

                                            Case 1
                                                .Ctrl_訪問(i).Text = "訪１"
                                                .Ctrl_訪問(i).BackColor = .HK訪問色1.BackColor

                                            Case 2
                                                .Ctrl_訪問(i).Text = "訪２"
                                                .Ctrl_訪問(i).BackColor = .HK訪問色2.BackColor

                                            Case 3
                                                .Ctrl_訪問(i).Text = "訪３"
                                                .Ctrl_訪問(i).BackColor = .HK訪問色3.BackColor

                                            Case 4
                                                .Ctrl_訪問(i).Text = "訪４"
                                                .Ctrl_訪問(i).BackColor = .HK訪問色4.BackColor

                                        End Select

                                        .Ctrl_訪問(i).Font = New Font(.KH訪問.Font.Name, 11, FontStyle.Bold)

                                    End If

                                End If

                            End If

                        End If

                        ' 従事施術者ある場合
                        If M従事施術者FLG = 1 Then

                            ' The practitioner number is shown only when M従事施術者FLG is 1, and a
                            ' stored 0 leaves the box as it was.
                            .Ctrl_施術者番号(i).Visible = True

                            If Rdr("往療施術者" & d) <> 0 Then

                                .Ctrl_施術者番号(i).Text = Rdr("往療施術者" & d).ToString

                            End If

                        End If

                    End If

                Next

            End If

            ' Closed before the next query, which reuses Cmd in mode "4".
            Rdr.Close()

        End With

        ' 新規の場合、[患者ID]採番
        If Mid(処理区分.SelectedItem, 1, 1) = "4" Then

            ' In mode "4", the loaded data stays on screen under a new ID one higher than the
            ' current maximum. For example, a MAX of "0123" gives "0124". The mode then switches
            ' to index 0.
            Cmd.CommandText = "SELECT MAX(患者ID) AS ID FROM [E_患者シート]"

            Dim Mid As String = Convert.ToString(Cmd.ExecuteScalar)
            患者ID.Text = String.Format("{0:D4}", Integer.Parse(Mid) + 1)

            処理区分.SelectedIndex = 0

        End If

        ' The ID box and search button are disabled while the panels and save button are enabled,
        ' so the loaded ID cannot change while its data is edited.
        ToolStripStatusLabel.Text = ""

        ' 入力欄の有効化
        患者ID.Enabled = False
        Btn_検索.Enabled = False
        Panel左.Enabled = True
        Panel右.Enabled = True
        連続発行FLG.Enabled = True
        Btn_保存.Enabled = True

        患者名.Focus()

    End Sub
#End Region

End Class
