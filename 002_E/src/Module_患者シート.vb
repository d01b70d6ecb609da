''' <summary>
''' Checks and synchronises a patient's data entry sheets before saving, and rebuilds the monthly
''' treatment calendar from the choices on the patient sheet. データ保存エラーチェック checks 患者シート, F傷病シート,
''' F保険証シート and F報告書シート, then the F施術シート calendar, in that fixed order. At the first failing rule,
''' or the first warning the user answers No, it shows the form involved, focuses the field and
''' jumps to a label that hides the other forms and returns False. Along the way it also writes to
''' the forms and to shared values: it clears inputs of the unused treatment type, sets the age,
''' copies header labels, and fills M要加療期間1/2 and the K領収書 date. 施術シート設定 redraws the per-day
''' treatment, visit and previous-house controls for the month in M月度 and counts treatment and
''' home-visit days. It keeps the previous-house selections across the rebuild of their drop-down
''' lists.
''' </summary>
Module Module_患者シート

    ''' <summary>
    ''' Returns True only if every hard check passes and every Yes/No warning is answered Yes.
    ''' Checks run sheet by sheet, so a later sheet is not looked at while an earlier one fails.
    ''' Each failure path uses GoTo to one of the labels at the end, and the label chosen decides
    ''' which forms are hidden. Several checks read month values derived from M月度, which is parsed
    ''' as a date and also compared as text with its slashes removed.
    ''' </summary>
    Public Function データ保存エラーチェック() As Boolean

        ' When insurance type 10 has no first-treatment date, this stays at the Date default (year
        ' 1). Its yyyyMM then never equals M月度's month, so the consent-order check and the
        ' calendar first-visit check are both skipped, and Chk_初検料 is cleared.
        Dim WK_初療年月日 As Date
        Dim WK_生年月日 As Date
        ' Holds the birth date as a yyyyMMdd number. It stays 0 when no birth date is entered, and
        ' that skips every age-based insurance check further down.
        Dim WK_生年月日数 As Long
        Dim WK_年 As Integer

        Dim WK_整数 As Integer
        Dim WK_日付 As Date
        ' WK_開始 and WK_終了 carry the care period from the injury sheet checks down to the calendar
        ' checks. At the Date default they count as not entered and trigger the missing-period
        ' errors.
        Dim WK_開始 As Date
        Dim WK_終了 As Date
        Dim WK_開始計算 As Date

        Dim WK_患者ID As String
        Dim WK_患者名 As String
        Dim WK_文字列 As String
        Dim WK_保険種別 As Integer
        Dim WK_施術FLG As Integer
        Dim WK_施術日 As Integer


        WK_整数 = 0
        WK_生年月日数 = 0
        WK_日付 = Nothing
        WK_開始 = Nothing
        WK_終了 = Nothing
        WK_開始計算 = Nothing
        WK_患者ID = ""
        WK_患者名 = ""
        WK_保険種別 = 0
        WK_文字列 = ""
        WK_施術FLG = 0


        With 患者シート
            WK_患者ID = .患者ID.Text
            WK_患者名 = .患者名.Text
            ' The numeric code from 保険種別 drives most later branches. The checks distinguish codes
            ' 1, 2, 3, 5, 6, 7 and 10, plus the range below 8. The display text is kept separately
            ' for the header labels on the other sheets.
            WK_保険種別 = .保険種別.SelectedValue
            WK_文字列 = .保険種別.Text
            ' Set to 0 when Opt_マッサージ is checked and 1 otherwise. The other sheets show it as マ
            ' for 0 and 鍼 for 1, and F施術シート.施術別 receives it as "0" or "1".
            WK_施術FLG = IIf(.Opt_マッサージ.Checked = True, 0, 1)

            ' Trimming first means a name made only of spaces is rejected the same as an empty
            ' one.
            If String.IsNullOrEmpty(.患者名.Text.Trim) = True Then
                MessageBox.Show("患者シート [患者名] を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                患者シート.Show()
                .患者名.Focus()
                GoTo データ保存エラー_患者
            End If

            ' For acupuncture, SelectedIndex 0 is treated the same as no selection. Once a choice
            ' exists, every massage input is cleared, so only the active treatment type's fields
            ' carry values into the save.
            If .Opt_鍼灸.Checked = True Then
                If .鍼灸施術内容.SelectedIndex <= 0 Then
                    MessageBox.Show("患者シート [鍼灸施術内容] を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    患者シート.Show()
                    .鍼灸施術内容.Focus()
                    GoTo データ保存エラー_患者
                End If
                .マッサージ部位数.SelectedIndex = -1
                .マッサージ部位数2.SelectedIndex = -1
                .温罨法等.SelectedIndex = -1
                .Chk_右上肢.Checked = False
                .Chk_左上肢.Checked = False
                .Chk_右下肢.Checked = False
                .Chk_左下肢.Checked = False
            ElseIf .Opt_マッサージ.Checked = True Then
                ' At least one of the two part counts or one of the four limb checkboxes must be
                ' set. The limb boxes alone are enough to pass this check.
                If String.IsNullOrEmpty(.マッサージ部位数.Text) = True AndAlso
                   String.IsNullOrEmpty(.マッサージ部位数2.Text) = True AndAlso
                   .Chk_右上肢.Checked = False AndAlso
                   .Chk_左上肢.Checked = False AndAlso
                   .Chk_右下肢.Checked = False AndAlso
                   .Chk_左下肢.Checked = False Then

                    MessageBox.Show("患者シート [マッサージ部位数] または [変形徒手肢数] を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    患者シート.Show()
                    .マッサージ部位数.Focus()
                    GoTo データ保存エラー_患者


                End If
                ' The second part count is allowed only when the first one is filled. A value in
                ' マッサージ部位数2 with an empty first count is rejected.
                If String.IsNullOrEmpty(.マッサージ部位数.Text) = True AndAlso
                   String.IsNullOrEmpty(.マッサージ部位数2.Text) = False Then
                    MessageBox.Show("患者シート [マッサージ部位数] を確認してください。(部位1が未入力です)", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    患者シート.Show()
                    .マッサージ部位数.Focus()
                    GoTo データ保存エラー_患者
                End If
                ' When the first count is filled, both counts may not hold the same text. For
                ' example, "3" and "3" are rejected, while "3" with an empty second count passes.
                If String.IsNullOrEmpty(.マッサージ部位数.Text) = False AndAlso
                   .マッサージ部位数.Text = .マッサージ部位数2.Text Then
                    MessageBox.Show("患者シート [マッサージ部位数] を確認してください。" & vbCrLf & "(部位1と部位2が同じです)", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    患者シート.Show()
                    .マッサージ部位数.Focus()
                    GoTo データ保存エラー_患者
                End If

                ' Only the first part count goes into the total; マッサージ部位数2 is not added. The limb
                ' count is the number of ticked limb boxes, from 0 to 4.
                Dim WK_マッサージ部位数 As Integer = 0
                Dim WK_肢数 As Integer = 0
                If IsNumeric(.マッサージ部位数.Text) Then WK_マッサージ部位数 = WK_マッサージ部位数 + Integer.Parse(.マッサージ部位数.Text)
                If .Chk_右上肢.Checked = True Then WK_肢数 = WK_肢数 + 1
                If .Chk_左上肢.Checked = True Then WK_肢数 = WK_肢数 + 1
                If .Chk_右下肢.Checked = True Then WK_肢数 = WK_肢数 + 1
                If .Chk_左下肢.Checked = True Then WK_肢数 = WK_肢数 + 1

                ' Compares text: M月度 with its slashes removed against 20201101. Up to that point
                ' the parts plus limbs may total at most 5 (3 parts and 3 limbs gives 6 and
                ' fails). After it, the limb count may not exceed the part count (3 parts with 3
                ' limbs passes, 2 parts with 3 limbs fails).
                If M月度.Replace("/", "") <= "20201101" Then
                    If WK_マッサージ部位数 + WK_肢数 > 5 Then
                        MessageBox.Show("患者シート [マッサージ部位数] と [変形徒手肢数] が" & vbCrLf & "５部位を越えています。確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        患者シート.Show()
                        .マッサージ部位数.Focus()
                        GoTo データ保存エラー_患者
                    End If
                Else
                    If WK_マッサージ部位数 < WK_肢数 Then
                        MessageBox.Show("患者シート [マッサージ部位数] を確認してください。" & vbCrLf & "変形徒手肢数が、マッサージ部位数を超えています。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        患者シート.Show()
                        .マッサージ部位数.Focus()
                        GoTo データ保存エラー_患者
                    End If
                End If
                ' For every insurance type except 10, the entered part count must equal the number
                ' of body regions ticked. Each of the five checkbox groups counts once however
                ' many of its boxes are ticked. Chk_前体幹 plus Chk_後腰 counts as 1, and adding
                ' Chk_前右足 makes 2, so マッサージ部位数 must then be "2". A non-numeric or empty count
                ' skips the comparison.
                If WK_保険種別 <> 10 Then
                    Dim WK_施術部位数 As Integer = 0
                    If IsNumeric(.マッサージ部位数.Text) = True Then
                        If .Chk_前体幹.Checked = True OrElse .Chk_後首.Checked = True OrElse .Chk_後体幹.Checked = True OrElse .Chk_後腰.Checked = True Then WK_施術部位数 = WK_施術部位数 + 1
                        If .Chk_前右腕.Checked = True OrElse .Chk_後右肩.Checked = True OrElse .Chk_後右腕.Checked = True Then WK_施術部位数 = WK_施術部位数 + 1
                        If .Chk_前左腕.Checked = True OrElse .Chk_後左肩.Checked = True OrElse .Chk_後左腕.Checked = True Then WK_施術部位数 = WK_施術部位数 + 1
                        If .Chk_前右足.Checked = True Or .Chk_後右足.Checked = True Then WK_施術部位数 = WK_施術部位数 + 1
                        If .Chk_前左足.Checked = True Or .Chk_後左足.Checked = True Then WK_施術部位数 = WK_施術部位数 + 1

                        If Integer.Parse(.マッサージ部位数.Text) <> WK_施術部位数 Then
                            MessageBox.Show("患者シート [マッサージ部位数] と [施術部位チェック数] が" & vbCrLf & "一致しません。施術部位チェックを確認して下さい。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            患者シート.Show()
                            患者シート.マッサージ部位数.Focus()
                            GoTo データ保存エラー_患者
                        End If
                    End If
                    ' Applies the same region count to the second set of checkboxes (the names
                    ' ending in 2) against マッサージ部位数2, resetting the counter first.
                    If IsNumeric(.マッサージ部位数2.Text) = True Then
                        WK_施術部位数 = 0
                        If .Chk_前体幹2.Checked = True OrElse .Chk_後首2.Checked = True OrElse .Chk_後体幹2.Checked = True OrElse .Chk_後腰2.Checked = True Then WK_施術部位数 = WK_施術部位数 + 1
                        If .Chk_前右腕2.Checked = True OrElse .Chk_後右肩2.Checked = True OrElse .Chk_後右腕2.Checked = True Then WK_施術部位数 = WK_施術部位数 + 1
                        If .Chk_前左腕2.Checked = True OrElse .Chk_後左肩2.Checked = True OrElse .Chk_後左腕2.Checked = True Then WK_施術部位数 = WK_施術部位数 + 1
                        If .Chk_前右足2.Checked = True Or .Chk_後右足2.Checked = True Then WK_施術部位数 = WK_施術部位数 + 1
                        If .Chk_前左足2.Checked = True Or .Chk_後左足2.Checked = True Then WK_施術部位数 = WK_施術部位数 + 1

                        If Integer.Parse(.マッサージ部位数2.Text) <> WK_施術部位数 Then
                            MessageBox.Show("患者シート [マッサージ部位数２] と [施術部位チェック数] が" & vbCrLf & "一致しません。施術部位チェックを確認して下さい。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            患者シート.Show()
                            患者シート.マッサージ部位数2.Focus()
                            GoTo データ保存エラー_患者
                        End If
                    End If


                End If


                ' Mirrors the acupuncture branch: a massage entry clears the acupuncture selection
                ' and the three electric-device boxes.
                .鍼灸施術内容.SelectedIndex = -1
                .Chk_電気針.Checked = False
                .Chk_電気温灸器.Checked = False
                .Chk_電気光線器具.Checked = False

            End If

            ' The birth date is optional, but any text in year, month or day makes it mandatory to
            ' complete, starting with the era.
            If String.IsNullOrEmpty(.年.Text) = False OrElse
                   String.IsNullOrEmpty(.月.Text.Trim) = False OrElse
                   String.IsNullOrEmpty(.日.Text.Trim) = False Then

                If String.IsNullOrEmpty(.年号.Text) = True Then
                    MessageBox.Show("患者シート [生年月日] を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    患者シート.Show()
                    患者シート.年号.Focus()
                    GoTo データ保存エラー_患者
                End If

                ' Builds text of the form era, year, 年, month, 月, day, 日 and parses it with
                ' CI_jaJP. A parse failure falls to the else branch and its error.
                If Date.TryParse(.年号.Text & .年.Text & "年" &
                                 .月.Text.Trim & "月" &
                                 .日.Text.Trim & "日", CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, WK_生年月日) = True Then

                    ' The age is taken at the last day of M月度's month by subtracting yyyyMMdd
                    ' integers and truncating after dividing by 10000. For month 2024/05, a birth
                    ' date of 19490601 gives 20240531 − 19490601 = 749930, so the age is 74. A
                    ' birth date of 19490531 gives 750000, so the age is 75.
                    Dim WK_初日 As String = M月度.Substring(0, 7)
                    Dim WK_月度 As Date = Date.Parse(WK_初日 & "/" & DateTime.DaysInMonth(Date.Parse(M月度).Year, Date.Parse(M月度).Month))
                    Dim daysdiff As Double = Integer.Parse(WK_月度.ToString("yyyyMMdd")) - Integer.Parse(WK_生年月日.ToString("yyyyMMdd"))
                    .年齢.Text = Math.Truncate((daysdiff) / 10000)

                Else
                    MessageBox.Show("患者シート [生年月日] を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    患者シート.Show()
                    .年号.Focus()
                    GoTo データ保存エラー_患者
                End If

                ' Writes the parsed date back out as era plus year (format ggy) and requires it to
                ' match the typed text exactly. Any input the parser accepted but that does not
                ' read back the same, such as a zero-padded year, is rejected. The same read-back
                ' check follows every date parse in this method.
                If .年号.Text & .年.Text.Trim <> Date.Parse(WK_生年月日).ToString("ggy", CI_jaJP) Then
                    MessageBox.Show("患者シート [生年月日] を確認してください。" & vbCrLf &
                                    "（元号が不正です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    患者シート.Show()
                    .年号.Focus()
                    GoTo データ保存エラー_患者
                End If

                ' Stores the birth date as a number here; the age checks later in this method use
                ' it.
                WK_生年月日数 = WK_生年月日.ToString("yyyyMMdd")

            End If

            ' まる福 index 0 forces the no-copayment option. Otherwise, choosing the amount option
            ' requires a non-zero amount, and a blank amount counts as 0.
            If .まる福.SelectedIndex = 0 Then
                .Opt_自己負担なし.Checked = True
            Else
                If .Opt_自己負担額.Checked = True AndAlso
                   Integer.Parse(IIf(String.IsNullOrEmpty(.自己負担額.Text.Trim), 0, .自己負担額.Text.Trim)) = 0 Then
                    MessageBox.Show("患者シート [公費負担医療／負担額] を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    患者シート.Show()
                    .自己負担額.Focus()
                    GoTo データ保存エラー_患者
                End If
            End If

            '2022.02 調査容易にえるた為
            If .Opt_往療あり.Checked = True Then
                ' A home visit needs at least one reason code. Reason code 3 also needs the
                ' free-text reason filled in.
                If .Chk_往療理由1.Checked = False AndAlso .Chk_往療理由2.Checked = False AndAlso .Chk_往療理由3.Checked = False Then
                    MessageBox.Show("患者シート [往療理由コード] を選択してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    患者シート.Show()
                    .Chk_往療理由1.Focus()
                    GoTo データ保存エラー_患者
                End If
                If .Chk_往療理由3.Checked = True AndAlso
                       String.IsNullOrEmpty(.往療理由.Text.Trim) = True Then
                    MessageBox.Show("患者シート [往療の理由] を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    患者シート.Show()
                    .往療理由.Focus()
                    GoTo データ保存エラー_患者
                End If
            End If


            ' Age rules run only when a birth date was parsed and the insurance code is below 8.
            If WK_生年月日数 > 0 AndAlso
                String.IsNullOrEmpty(WK_生年月日数) = False AndAlso
                WK_保険種別 < 8 Then

                ' This 75 check uses the month-end age written into 年齢 above. Any insurance code
                ' other than 1 only raises a warning, but at 75 or over one of the three 高齢負担
                ' options is required.
                WK_年 = Integer.Parse(.年齢.Text)
                If WK_年 >= 75 AndAlso WK_保険種別 <> 1 Then
                    If MessageBox.Show("患者シート [保険種別] ７５歳到達者の為、" & vbCrLf &
                                       "後期高齢者に該当します。" & vbCrLf &
                                       vbCrLf &
                                       "このまま保存してもよろしいですか？" & vbCrLf &
                                       vbCrLf &
                                       "[はい]で保存、[いいえ]で患者シート画面に戻ります。", "入力確認",
                                       MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
                        患者シート.Show()
                        患者シート.年.Focus()
                        GoTo データ保存エラー_患者
                    End If
                End If

                If WK_年 >= 75 AndAlso
                   .Opt_高齢負担1割.Checked = False AndAlso
                   .Opt_高齢負担2割.Checked = False AndAlso
                   .Opt_高齢負担3割.Checked = False Then
                    MessageBox.Show("患者シート [自己負担割合] を確認してください。" & vbCrLf &
                                    "（７５歳到達者の為、高齢・後期負担となります。）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    患者シート.Show()
                    患者シート.年.Focus()
                    GoTo データ保存エラー_患者
                End If


                ' Recomputes the age against the date in M月度 itself rather than its month end, so
                ' it can be one lower than 年齢. For a birth date of 19540520 and M月度 2024/05/01:
                ' 20240501 − 19540520 = 699981, so the age is 69. The month-end figure is 20240531
                ' − 19540520 = 700011, which gives 70.
                WK_年 = CInt(Math.Truncate((Integer.Parse(Date.Parse(M月度).ToString("yyyyMMdd")) - WK_生年月日数) / 10000))
                ' At 70 or over with no 高齢負担 option chosen, insurance codes 2, 5, 6 and 7 only get
                ' a warning to confirm. The next block turns the same situation into a hard error
                ' for every other code.
                If WK_年 >= 70 AndAlso
                    .Opt_高齢負担1割.Checked = False AndAlso
                    .Opt_高齢負担2割.Checked = False AndAlso
                    .Opt_高齢負担3割.Checked = False AndAlso
                    (WK_保険種別 = 2 OrElse
                     WK_保険種別 = 5 OrElse
                     WK_保険種別 = 6 OrElse
                     WK_保険種別 = 7) Then

                    If MessageBox.Show("患者シート [保険種別] ７０歳を超えている為、" & vbCrLf &
                                       "前期高齢者に該当します。" & vbCrLf &
                                       vbCrLf &
                                       "このまま保存してもよろしいですか？" & vbCrLf &
                                       vbCrLf &
                                       "[はい]で保存、[いいえ]で患者シート画面に戻ります。", "入力確認",
                                       MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
                        患者シート.Show()
                        患者シート.年.Focus()
                        GoTo データ保存エラー_患者
                    End If

                End If

                If WK_年 >= 70 AndAlso
                   .Opt_高齢負担1割.Checked = False AndAlso
                   .Opt_高齢負担2割.Checked = False AndAlso
                   .Opt_高齢負担3割.Checked = False AndAlso
                   Not (WK_保険種別 = 2 OrElse
                        WK_保険種別 = 5 OrElse
                        WK_保険種別 = 6 OrElse
                        WK_保険種別 = 7) Then
                    MessageBox.Show("患者シート [自己負担割合] を確認してください。" & vbCrLf &
                                    "（７０歳を超えている為、高齢・後期負担となります。）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    患者シート.Show()
                    患者シート.年.Focus()
                    GoTo データ保存エラー_患者
                End If

                ' Insurance code 3 at age 65 or over (using the recomputed age) gets a warning the
                ' user can accept.
                If WK_保険種別 = 3 AndAlso
                    WK_年 >= 65 Then

                    If MessageBox.Show("患者シート [保険種別] ６５歳を超えている為、" & vbCrLf &
                                       "退職者医療に該当しません。" & vbCrLf &
                                       vbCrLf &
                                       "このまま保存してもよろしいですか？" & vbCrLf &
                                       vbCrLf &
                                       "[はい]で保存、[いいえ]で患者シート画面に戻ります。", "入力確認",
                                       MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
                        患者シート.Show()
                        患者シート.年.Focus()
                        GoTo データ保存エラー_患者
                    End If

                End If
            End If

            ' Chk_世帯主でない本人 is allowed only together with insurance code 3.
            If WK_保険種別 <> 3 AndAlso .Chk_世帯主でない本人.Checked = True Then
                MessageBox.Show("患者シート [世帯主でない本人] を確認してください。" & vbCrLf &
                                "（保険種別が退職者ではありません）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                患者シート.Show()
                .Chk_世帯主でない本人.Focus()
                GoTo データ保存エラー_患者
            End If

        End With


        ' The header labels are copied before this sheet's checks run, so they are updated even
        ' when a check below fails.
        With F傷病シート

            .lbl_患者ID.Text = WK_患者ID
            .lbl_患者名.Text = WK_患者名
            .lbl_保険種別.Text = WK_文字列
            .lbl_施術別.Text = IIf(WK_施術FLG = 0, "マ", "鍼")

            ' Insurance code 10 may leave all three first-treatment fields empty, and the empty
            ' branch accepts that. Any other code with an empty date fails the parse and shows the
            ' error.
            If WK_保険種別 = 10 AndAlso
                String.IsNullOrEmpty(.初療年.Text.Trim) = True AndAlso
                String.IsNullOrEmpty(.初療月.Text.Trim) = True AndAlso
                String.IsNullOrEmpty(.初療日.Text.Trim) = True Then

            ElseIf Date.TryParse(.初療年号.Text & .初療年.Text.Trim & "年" &
                     .初療月.Text.Trim & "月" &
                     .初療日.Text.Trim & "日", CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, WK_初療年月日) = False Then
                MessageBox.Show("傷病シート [初療年月日] を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                .Show()
                .初療年号.Focus()
                GoTo データ保存エラー_傷病
            Else
                If .初療年号.Text & .初療年.Text.Trim <> Date.Parse(WK_初療年月日).ToString("ggy", CI_jaJP) Then
                    MessageBox.Show("傷病シート [初療年月日] を確認してください。" & vbCrLf &
                                    "（元号が不正です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .初療年号.Focus()
                    GoTo データ保存エラー_傷病
                End If
            End If


            ' A missing present-condition text only raises a warning, and insurance code 10 skips
            ' it.
            If String.IsNullOrEmpty(.症状.Text.Trim) AndAlso WK_保険種別 <> 10 Then
                If MessageBox.Show("傷病シート [施術開始当日の現症] が入力されていません。" & vbCrLf &
                                   vbCrLf &
                                   "このまま保存してもよろしいですか？" & vbCrLf &
                                   vbCrLf &
                                   "[はい]で保存、[いいえ]で傷病シート画面に戻ります。", "入力確認",
                                   MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
                    .Show()
                    .症状.Focus()
                    GoTo データ保存エラー_傷病
                End If
            End If

            ' The consent date is optional. When the first treatment falls in M月度's month, consent
            ' may not be later than the first-treatment date; in other months the order is not
            ' checked.
            If String.IsNullOrEmpty(.同意年.Text.Trim) = False OrElse
                    String.IsNullOrEmpty(.同意月.Text.Trim) = False OrElse
                    String.IsNullOrEmpty(.同意日.Text.Trim) = False Then

                If Date.TryParse(.同意年号.Text & .同意年.Text.Trim & "年" &
                         .同意月.Text.Trim & "月" &
                         .同意日.Text.Trim & "日", CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, WK_日付) = False Then
                    MessageBox.Show("傷病シート [同意年月日] を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .同意年.Focus()
                    GoTo データ保存エラー_傷病
                Else

                    If .同意年号.Text & .同意年.Text.Trim <> Date.Parse(WK_日付).ToString("ggy", CI_jaJP) Then
                        MessageBox.Show("傷病シート [同意年月日] を確認してください。" & vbCrLf &
                                        "（元号が不正です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .同意年.Focus()
                        GoTo データ保存エラー_傷病
                    End If
                    If WK_初療年月日.ToString("yyyyMM") = Date.Parse(M月度).ToString("yyyyMM") AndAlso
                       WK_初療年月日 < WK_日付 Then
                        MessageBox.Show("傷病シート [同意年月日] を確認してください。" & vbCrLf &
                                        "（初療年月日よりも後日付です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .同意年.Focus()
                        GoTo データ保存エラー_傷病
                    End If
                End If

            End If

            ' These start at the Date default, which the care-period block below reads as not
            ' entered.
            Dim WK_開始日 As Date = Nothing
            Dim WK_終了日 As Date = Nothing
            Dim WK_計算日 As Date = Nothing

            If String.IsNullOrEmpty(.同意自年.Text.Trim) = False OrElse
                    String.IsNullOrEmpty(.同意自月.Text.Trim) = False OrElse
                    String.IsNullOrEmpty(.同意自日.Text.Trim) = False Then

                ' Parses the care-period start. On success it is copied into WK_開始 for the
                ' calendar checks further down.
                If Date.TryParse(.同意自年号.Text & .同意自年.Text.Trim & "年" &
                         .同意自月.Text.Trim & "月" &
                         .同意自日.Text.Trim & "日", CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, WK_開始日) = False Then
                    MessageBox.Show("傷病シート [同意／要加療期間・自] を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .同意自年.Focus()
                    GoTo データ保存エラー_傷病
                End If
                If .同意自年号.Text & .同意自年.Text.Trim <> Date.Parse(WK_開始日).ToString("ggy", CI_jaJP) Then
                    MessageBox.Show("傷病シート [同意／要加療期間・自] を確認してください。" & vbCrLf &
                                    "（元号が不正です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .同意自年.Focus()
                    GoTo データ保存エラー_傷病
                End If
                WK_開始 = WK_開始日

            End If

            If String.IsNullOrEmpty(.同意至年.Text.Trim) = False OrElse
                    String.IsNullOrEmpty(.同意至月.Text.Trim) = False OrElse
                    String.IsNullOrEmpty(.同意至日.Text.Trim) = False Then

                ' Parses the care-period end the same way and copies it into WK_終了.
                If Date.TryParse(.同意至年号.Text & .同意至年.Text.Trim & "年" &
                         .同意至月.Text.Trim & "月" &
                         .同意至日.Text.Trim & "日", CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, WK_終了日) = False Then
                    MessageBox.Show("傷病シート [同意／要加療期間・至] を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .同意至年.Focus()
                    GoTo データ保存エラー_傷病
                End If
                If .同意至年号.Text & .同意至年.Text.Trim <> Date.Parse(WK_終了日).ToString("ggy", CI_jaJP) Then
                    MessageBox.Show("傷病シート [同意／要加療期間・至] を確認してください。" & vbCrLf &
                                    "（元号が不正です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .同意至年.Focus()
                    GoTo データ保存エラー_傷病
                End If
                WK_終了 = WK_終了日
            End If

            ' Entering either end of the care period makes both required.
            If WK_開始日 <> Nothing OrElse WK_終了日 <> Nothing Then        '要加療期間指定の場合

                If WK_開始日 = Nothing Then
                    MessageBox.Show("傷病シート [同意／要加療期間・自] を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .同意自年.Focus()
                    GoTo データ保存エラー_傷病
                End If

                If WK_終了日 = Nothing Then
                    MessageBox.Show("傷病シート [同意／要加療期間・至] を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .同意至年.Focus()
                    GoTo データ保存エラー_傷病
                End If


                ' Compares text in the fixed yyyy/MM/dd form, which sorts like the dates
                ' themselves. Starts before 2018/10/01 use 2- and 3-month periods, later ones use
                ' 5 and 6. The chosen lengths stay in the shared M要加療期間1 and M要加療期間2 for later
                ' use.
                If WK_開始日.ToString("yyyy/MM/dd") < "2018/10/01" Then
                    M要加療期間1 = 2
                    M要加療期間2 = 3
                Else

                    M要加療期間1 = 5
                    M要加療期間2 = 6

                End If

                Dim wk_月数 As Date
                ' A start on day 15 or earlier takes the shorter period, and a later start takes
                ' the longer one. The end is the last day of the resulting month. Start 2019/01/10
                ' plus 5 months is 2019/06/10, so the expected end is 2019/06/30. Start 2019/01/20
                ' plus 6 months gives 2019/07/31.
                If Integer.Parse(.同意自日.Text) <= 15 Then
                    wk_月数 = WK_開始日.AddMonths(M要加療期間1)
                Else
                    wk_月数 = WK_開始日.AddMonths(M要加療期間2)
                End If

                WK_計算日 = Date.Parse(wk_月数.ToString("yyyy/MM/") & DateTime.DaysInMonth(wk_月数.Year, wk_月数.Month))

                ' An end date other than the computed one is a hard error only when K加療期間許可FLG is
                ' 0 and Chk_同意期間指定 is unchecked. Otherwise the user may accept it, and the message
                ' shows the computed date.
                If WK_終了日.ToString("yyyyMMdd") <> WK_計算日.ToString("yyyyMMdd") Then
                    If K加療期間許可FLG = 0 And .Chk_同意期間指定.Checked = False Then

                        MessageBox.Show("傷病シート [同意／加療期間] に不備があります。" & vbCrLf &
                                        "確認してください。" & vbCrLf &
                                        "※" & IIf(Integer.Parse(.同意自日.Text) <= 15, M要加療期間1, M要加療期間2) & "ヶ月後は " &
                                        WK_計算日.ToString("ggy年M月d日", CI_jaJP) & " です。" & vbCrLf &
                                        "", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)

                        .Show()
                        .同意至年.Focus()
                        GoTo データ保存エラー_傷病

                    Else
                        If MessageBox.Show("傷病シート [同意／加療期間] に不備があります。" & vbCrLf &
                                           "このまま保存しますか？" & vbCrLf &
                                           "※" & IIf(Integer.Parse(.同意自日.Text) <= 15, M要加療期間1, M要加療期間2) & "ヶ月後は " &
                                           WK_計算日.ToString("ggy年M月d日", CI_jaJP) & " です。" & vbCrLf &
                                           vbCrLf &
                                           "", "入力確認",
                                           MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
                            .Show()
                            .同意至年.Focus()
                            GoTo データ保存エラー_傷病
                        End If
                    End If
                End If
            End If


            ' At 処理区分 index 1, the onset date is compared field by field with the K発病 values held
            ' outside this method, and any difference asks for confirmation.
            If 患者シート.処理区分.SelectedIndex = 1 Then
                If K発病年号 <> .発病年号.Text.Trim _
                    OrElse K発病年 <> .発病年.Text.Trim _
                    OrElse K発病月 <> .発病月.Text.Trim _
                    OrElse K発病日 <> .発病日.Text.Trim Then
                    If MessageBox.Show("傷病シート [発病年月日] が変更されました。" & vbCrLf &
                                       vbCrLf &
                                       "このまま保存してもよろしいですか？" & vbCrLf &
                                       vbCrLf &
                                       "[はい]で保存、[いいえ]で傷病シート画面に戻ります。", "入力確認",
                                       MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
                        .Show()
                        .発病年.Focus()
                        GoTo データ保存エラー_傷病
                    End If
                End If
            End If

            If String.IsNullOrEmpty(.状態_評価年.Text.Trim) = False OrElse
                   String.IsNullOrEmpty(.状態_評価月.Text.Trim) = False OrElse
                   String.IsNullOrEmpty(.状態_評価日.Text.Trim) = False Then

                If Date.TryParse(.状態_評価年号.Text & .状態_評価年.Text.Trim & "年" &
                         .状態_評価月.Text.Trim & "月" &
                         .状態_評価日.Text.Trim & "日", CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, WK_日付) = False Then
                    MessageBox.Show("傷病シート [状態記入書／評価日] を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .状態_評価年.Focus()
                    GoTo データ保存エラー_傷病
                End If
                If .状態_評価年号.Text & .状態_評価年.Text.Trim <> Date.Parse(WK_日付).ToString("ggy", CI_jaJP) Then
                    MessageBox.Show("傷病シート [状態記入書／評価日] を確認してください。" & vbCrLf &
                                    "（元号が不正です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .状態_評価年.Focus()
                    GoTo データ保存エラー_傷病
                End If
            End If
        End With


        ' Copies the same header labels, plus the relationship and まる福 text, before checking this
        ' sheet.
        With F保険証シート

            .lbl_患者ID.Text = WK_患者ID
            .lbl_患者名.Text = WK_患者名
            .lbl_保険種別.Text = WK_文字列
            .lbl_施術別.Text = IIf(WK_施術FLG = 0, "マ", "鍼")

            .lbl_続柄.Text = 患者シート.続柄.Text
            .lbl_まる福.Text = 患者シート.まる福.Text

            ' 後高_市町村名 is enabled only for 保険種別 index 0, and the まる福 group only when an まる福 choice
            ' other than index 0 is made.
            If 患者シート.保険種別.SelectedIndex = 0 Then
                .後高_市町村名.Enabled = True
            Else
                .後高_市町村名.Enabled = False
            End If

            If 患者シート.まる福.SelectedIndex = 0 Then
                .GroupBoxまる福.Enabled = False
            Else
                .GroupBoxまる福.Enabled = True
            End If


            ' Runs the same optional date parse and era read-back for the birth date on the
            ' insurance card sheet; it is not compared with the patient sheet's birth date.
            If String.IsNullOrEmpty(.年.Text) = False OrElse
                   String.IsNullOrEmpty(.月.Text.Trim) = False OrElse
                   String.IsNullOrEmpty(.日.Text.Trim) = False Then

                If Date.TryParse(.年号.Text & .年.Text & "年" &
                                 .月.Text.Trim & "月" &
                                 .日.Text.Trim & "日", CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, WK_日付) = False Then
                    MessageBox.Show("保険証シート [生年月日] を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .年号.Focus()
                    GoTo データ保存エラー_保険証
                ElseIf .年号.Text & .年.Text.Trim <> Date.Parse(WK_日付).ToString("ggy", CI_jaJP) Then
                    MessageBox.Show("保険証シート [生年月日] を確認してください。" & vbCrLf &
                                    "（元号が不正です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .年号.Focus()
                    GoTo データ保存エラー_保険証
                End If
            End If

            If String.IsNullOrEmpty(.資格年.Text.Trim) = False OrElse
                    String.IsNullOrEmpty(.資格月.Text.Trim) = False OrElse
                    String.IsNullOrEmpty(.資格日.Text.Trim) = False Then

                If Date.TryParse(.資格年号.Text & .資格年.Text.Trim & "年" &
                         .資格月.Text.Trim & "月" &
                         .資格日.Text.Trim & "日", CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, WK_日付) = False Then
                    MessageBox.Show("保険証シート [資格年月日] を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .資格年.Focus()
                    GoTo データ保存エラー_保険証
                End If
                If .資格年号.Text & .資格年.Text.Trim <> Date.Parse(WK_日付).ToString("ggy", CI_jaJP) Then
                    MessageBox.Show("保険証シート [資格年月日] を確認してください。" & vbCrLf &
                                    "（元号が不正です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .資格年.Focus()
                    GoTo データ保存エラー_保険証
                End If
            End If


            ' An insurer number requires the insurer name, and a welfare number requires the
            ' issuing municipality.
            If String.IsNullOrEmpty(.保険者番号.Text.Trim) = False AndAlso
               String.IsNullOrEmpty(.保険者名.Text.Trim) = True Then
                MessageBox.Show("保険証シート [保険者名] を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                .Show()
                .保険者名.Focus()
                GoTo データ保存エラー_保険証
            End If


            If String.IsNullOrEmpty(.福祉番号.Text.Trim) = False AndAlso
               String.IsNullOrEmpty(.市町村名.Text.Trim) = True Then
                MessageBox.Show("保険証シート [発行機関／市町村名] を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                .Show()
                .市町村名.Focus()
                GoTo データ保存エラー_保険証
            End If

            ' Insurance code 5 without a business name only raises a warning.
            If WK_保険種別 = 5 AndAlso
               String.IsNullOrEmpty(.事業所名称.Text.Trim) = True Then
                If MessageBox.Show("保険証シート [事業所名称] が入力されていません。" & vbCrLf &
                                   vbCrLf &
                                   "このまま保存してもよろしいですか？" & vbCrLf &
                                   vbCrLf &
                                   "[はい]で保存、[いいえ]で保険証シート画面に戻ります。", "入力確認",
                                   MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
                    .Show()
                    .事業所名称.Focus()
                    GoTo データ保存エラー_保険証
                End If
            End If

            ' For insurance code 1, a filled card number must be exactly 8 characters after
            ' trimming.
            If WK_保険種別 = 1 Then
                If String.IsNullOrEmpty(.番号.Text.Trim) = False Then
                    If .番号.Text.Trim.Length <> 8 Then
                        MessageBox.Show("保険証シート [被保険者証番号] を確認してください。" & vbCrLf &
                                        "（後期高齢者医療は８桁です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .番号.Focus()
                        GoTo データ保存エラー_保険証
                    End If
                End If
            End If

            ' An insurer number with both symbol and number empty raises a warning the user can
            ' accept.
            If String.IsNullOrEmpty(.保険者番号.Text.Trim) = False AndAlso
               String.IsNullOrEmpty(.記号.Text.Trim) = True AndAlso
               String.IsNullOrEmpty(.番号.Text.Trim) = True Then
                If MessageBox.Show("保険証シート [記号・番号] が入力されていません。" & vbCrLf &
                                   vbCrLf &
                                   "このまま保存してもよろしいですか？" & vbCrLf &
                                   "[はい]で保存、[いいえ]で保険証シート画面に戻ります。", "入力確認",
                                   MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
                    .Show()
                    .記号.Focus()
                    GoTo データ保存エラー_保険証
                End If
            End If

            ' Checks the insurer number by insurance code, comparing the length and the first two
            ' characters taken by Mid. Code 2 needs 6 characters. Codes 1, 3, 5, 6 and 7 need 8
            ' characters with the prefixes shown in each message. For code 6, 06123456 passes and
            ' 07123456 fails. Other codes are not checked.
            If String.IsNullOrEmpty(.保険者番号.Text.Trim) = False Then

                If WK_保険種別 = 2 Then
                    If Len(.保険者番号.Text) <> 6 Then
                        MessageBox.Show("保険証シート [保険者番号] を確認してください。" & vbCrLf &
                                        "（国民健保は６桁です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .保険者番号.Focus()
                        GoTo データ保存エラー_保険証
                    End If

                ElseIf WK_保険種別 = 1 Then
                    If .保険者番号.Text.Trim.Length <> 8 OrElse Mid(.保険者番号.Text, 1, 2) <> "39" Then
                        MessageBox.Show("保険証シート [保険者番号] を確認してください。" & vbCrLf &
                                        "（後期高齢者は３９で始まる８桁です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .保険者番号.Focus()
                        GoTo データ保存エラー_保険証
                    End If


                ElseIf WK_保険種別 = 3 Then
                    If .保険者番号.Text.Trim.Length <> 8 OrElse Mid(.保険者番号.Text, 1, 2) <> "67" Then
                        MessageBox.Show("保険証シート [保険者番号] を確認してください。" & vbCrLf &
                                        "（退職者は６７で始まる８桁です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .保険者番号.Focus()
                        GoTo データ保存エラー_保険証
                    End If

                ElseIf WK_保険種別 = 5 Then
                    If .保険者番号.Text.Trim.Length <> 8 OrElse
                        (Mid(.保険者番号.Text, 1, 2) <> "01" And Mid(.保険者番号.Text, 1, 2) <> "02") Then
                        MessageBox.Show("保険証シート [保険者番号] を確認してください。" & vbCrLf &
                                        "（健康保険（協）は０１・０２で始まる８桁です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .保険者番号.Focus()
                        GoTo データ保存エラー_保険証
                    End If

                ElseIf WK_保険種別 = 6 Then
                    If .保険者番号.Text.Trim.Length <> 8 OrElse
                        (Mid(.保険者番号.Text, 1, 2) <> "06" And Mid(.保険者番号.Text, 1, 2) <> "63") Then
                        MessageBox.Show("保険証シート [保険者番号] を確認してください。" & vbCrLf &
                                        "（健康保険（組]）は０６・６３で始まる８桁です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .保険者番号.Focus()
                        GoTo データ保存エラー_保険証
                    End If
                ElseIf WK_保険種別 = 7 Then
                    If .保険者番号.Text.Trim.Length <> 8 OrElse
                        (Mid(.保険者番号.Text, 1, 2) <> "31" And Mid(.保険者番号.Text, 1, 2) <> "32" And
                         Mid(.保険者番号.Text, 1, 2) <> "33" And Mid(.保険者番号.Text, 1, 2) <> "34") Then
                        MessageBox.Show("保険証シート [保険者番号] を確認してください。" & vbCrLf &
                                        "（共済組合は３１・３２・３３・３４で始まる８桁です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .保険者番号.Focus()
                        GoTo データ保存エラー_保険証
                    End If

                End If
            End If
        End With


        ' Copies the header labels onto the report sheet, then checks its dates.
        With F報告書シート

            .lbl_患者ID.Text = WK_患者ID
            .lbl_患者名.Text = WK_患者名
            .lbl_保険種別.Text = WK_文字列
            .lbl_施術別.Text = IIf(WK_施術FLG = 0, "マ", "鍼")


            ' The previous issue date has only a year and month, so day 1 is appended before
            ' parsing.
            If String.IsNullOrEmpty(.前回交付年.Text.Trim) = False OrElse
               String.IsNullOrEmpty(.前回交付月.Text.Trim) = False Then
                If Date.TryParse(.前回交付年号.Text & .前回交付年.Text.Trim & "年" &
                        .前回交付月.Text.Trim & "月1日", CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, WK_日付) = False Then
                    MessageBox.Show("報告書シート　[施術報告書／前回交付日] を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .前回交付年.Focus()
                    GoTo データ保存エラー_報告書
                Else

                    If .前回交付年号.Text & .前回交付年.Text.Trim <> Date.Parse(WK_日付).ToString("ggy", CI_jaJP) Then
                        MessageBox.Show("報告書シート [施術報告書／前回交付日] を確認してください。" & vbCrLf &
                                    "（元号が不正です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .前回交付年.Focus()
                        GoTo データ保存エラー_報告書
                    End If

                    ' Text comparison in yyyy/MM form rejects any month before 2018/10.
                    If WK_日付.ToString("yyyy/MM") < "2018/10" Then
                        MessageBox.Show("報告書シート　[施術報告書／前回交付日] を確認してください" & vbCrLf &
                                        "（平成30年10月の施行です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .前回交付年.Focus()
                        GoTo データ保存エラー_報告書
                    End If

                    ' The previous issue date (first of its month, as yyyy/MM/dd text) must sort
                    ' strictly before the M月度 text. Otherwise it is treated as the current month
                    ' or later.
                    If M月度 <= WK_日付.ToString("yyyy/MM/dd") Then
                        MessageBox.Show("報告書シート　[施術報告書／前回交付日] を確認してください。" & vbCrLf &
                                        "（今月以降の月度が入力されています）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .前回交付年.Focus()
                        GoTo データ保存エラー_報告書
                    End If
                End If
            End If

            ' When issue is ticked, the issue date is required and must fall in the same year and
            ' month as M月度.
            If .chk_交付.Checked = True Then
                If Date.TryParse(.交付年号.Text & .交付年.Text.Trim & "年" &
                        .交付月.Text.Trim & "月" &
                        .交付日.Text.Trim & "日", CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, WK_日付) = False Then
                    MessageBox.Show("報告書シート　[施術報告書／交付日] を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .交付年.Focus()
                    GoTo データ保存エラー_報告書
                Else
                    If .交付年号.Text & .交付年.Text.Trim <> Date.Parse(WK_日付).ToString("ggy", CI_jaJP) Then
                        MessageBox.Show("報告書シート　[施術報告書／交付日] を確認してください。" & vbCrLf &
                        "（元号が不正です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .交付年.Focus()
                        GoTo データ保存エラー_報告書
                    End If
                    If Date.Parse(M月度).ToString("yyyy/MM") <> WK_日付.ToString("yyyy/MM") Then
                        MessageBox.Show("報告書シート　[施術報告書／交付日] を確認してください。" & vbCrLf &
                                        "（今月以外の交付日が指定されています）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .交付年.Focus()
                        GoTo データ保存エラー_報告書
                    End If
                End If

            End If

            ' The 高診 and 再同意 dates are optional. When entered, they only need to parse and pass
            ' the era read-back.
            If String.IsNullOrEmpty(.高診年.Text.Trim) = False OrElse
               String.IsNullOrEmpty(.高診月.Text.Trim) = False OrElse
               String.IsNullOrEmpty(.高診日.Text.Trim) = False Then

                If Date.TryParse(.高診年号.Text & .高診年.Text.Trim & "年" &
                     .高診月.Text.Trim & "月" &
                     .高診日.Text.Trim & "日", CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, WK_日付) = False Then
                    MessageBox.Show("報告書シート [ご高診依頼／日付] を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .高診年.Focus()
                    GoTo データ保存エラー_報告書
                End If
                If .高診年号.Text & .高診年.Text.Trim <> Date.Parse(WK_日付).ToString("ggy", CI_jaJP) Then
                    MessageBox.Show("報告書シート [ご高診依頼／日付] を確認してください。" & vbCrLf &
                                     "（元号が不正です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .高診年.Focus()
                    GoTo データ保存エラー_報告書
                End If
            End If

            If String.IsNullOrEmpty(.再同意年.Text.Trim) = False OrElse
               String.IsNullOrEmpty(.再同意月.Text.Trim) = False OrElse
               String.IsNullOrEmpty(.再同意日.Text.Trim) = False Then

                If Date.TryParse(.再同意年号.Text & .再同意年.Text.Trim & "年" &
                     .再同意月.Text.Trim & "月" &
                     .再同意日.Text.Trim & "日", CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, WK_日付) = False Then
                    MessageBox.Show("報告書シート [ご再同意依頼／日付] を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .再同意年.Focus()
                    GoTo データ保存エラー_報告書
                End If
                If .再同意年号.Text & .再同意年.Text.Trim <> Date.Parse(WK_日付).ToString("ggy", CI_jaJP) Then
                    MessageBox.Show("報告書シート [ご再同意依頼／日付] を確認してください。" & vbCrLf &
                                     "（元号が不正です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    .Show()
                    .再同意年.Focus()
                    GoTo データ保存エラー_報告書
                End If
            End If

        End With


        ' Becomes 1 when any massage day from 2020/12 on has 施術B ticked. It then silences the
        ' warning for treatment before the care-period start.
        Dim WK_旧施術FLG As Integer = 0

        With F施術シート

            .lbl_患者ID.Text = WK_患者ID
            .lbl_患者名.Text = WK_患者名
            .lbl_保険種別.Text = WK_文字列

            ' Passes the treatment type and, for massage only, both part counts to the calendar
            ' sheet; acupuncture blanks the counts.
            If WK_施術FLG = 0 Then
                .施術別.Text = "0"
                .マ部位数1.Text = 患者シート.マッサージ部位数.Text
                .マ部位数2.Text = 患者シート.マッサージ部位数2.Text
            Else
                .施術別.Text = "1"
                .マ部位数1.Text = ""
                .マ部位数2.Text = ""
            End If


            ' The index of the first ticked day plus 1 is its day number. A first treatment day
            ' earlier than the first-treatment date is an error, and a later one only asks for
            ' confirmation. With the first treatment on the 10th, ticking the 8th fails and
            ' ticking the 12th warns.
            If WK_初療年月日.ToString("yyyyMM") = Date.Parse(M月度).ToString("yyyyMM") Then
                Dim WK_初療日 As Integer = 0
                For wk_ctr As Integer = 0 To .Ctrl_日.Length - 1
                    If .Ctrl_施術A(wk_ctr).Checked = True OrElse .Ctrl_施術B(wk_ctr).Checked = True Then
                        WK_初療日 = wk_ctr + 1
                        Exit For
                    End If
                Next

                If WK_初療日 > 0 Then
                    If WK_初療日 < WK_初療年月日.Day Then
                        MessageBox.Show("施術シート [施術日] を確認してください。" & vbCrLf &
                                        "[初療年月日]より以前の日付が選択されています。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .転帰.Focus()
                        GoTo データ保存エラー_施術
                    Else
                        If WK_初療日 <> WK_初療年月日.Day Then
                            If MessageBox.Show("施術シート [初療年月日] と [施術日] が一致しません。" & vbCrLf &
                                                   vbCrLf &
                                                   "このまま保存してもよろしいですか？" & vbCrLf &
                                                   vbCrLf &
                                                   "[はい]で保存、[いいえ]で施術カレンダー画面に戻ります。", "入力確認",
                                                   MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
                                .Show()
                                .転帰.Focus()
                                GoTo データ保存エラー_施術
                            End If
                        End If
                    End If
                End If


            Else
                ' Outside the first-treatment month, the first-visit fee box is always cleared.
                .Chk_初検料.Checked = False

            End If


            ' When 集計月度 index 0 is selected, both return boxes are cleared.
            If .集計月度.SelectedIndex = 0 Then
                .Chk_返戻会.Checked = False
                .Chk_返戻保.Checked = False
            End If

            ' If parsing fails, WK_整数 is left at 0, so non-numeric text falls outside 1 to 999 and
            ' is rejected.
            Int32.TryParse(.提出回数.Text, WK_整数)
            If WK_整数 < 1 OrElse WK_整数 > 999 Then
                MessageBox.Show("施術シート [提出回数] を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                .Show()
                .提出回数.Focus()
                GoTo データ保存エラー_施術
            End If


            ' With home visits on, every day with treatment A or B ticked needs a previous-house
            ' entry chosen.
            If 患者シート.Opt_往療あり.Checked = True Then
                For wk_ctr As Integer = 0 To .Ctrl_日.Length - 1
                    If .Ctrl_前患家名(wk_ctr).SelectedIndex = -1 Then
                        If .Ctrl_施術A(wk_ctr).Checked = True OrElse .Ctrl_施術B(wk_ctr).Checked = True Then
                            MessageBox.Show("施術シート [前患家名] を確認してください。（" & .Ctrl_日(wk_ctr).Text & "日）" & vbCrLf &
                                        "※前患家名が選択されていません）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            .Show()
                            .Ctrl_前患家名(wk_ctr).Focus()
                            GoTo データ保存エラー_施術
                        End If
                    End If
                Next

            End If

            ' From 2020/12 on, for massage, a day with B ticked also needs A, and B may not be
            ' combined with C on the same day.
            If WK_施術FLG = 0 AndAlso
                    (Replace(M月度, "/", "") >= "20201201") Then

                For wk_ctr As Integer = 0 To .Ctrl_日.Length - 1
                    If .Ctrl_施術B(wk_ctr).Checked = True AndAlso
                       .Ctrl_施術A(wk_ctr).Checked = False Then
                        MessageBox.Show("施術シート [変形徒手矯正術] を確認してください。（" & .Ctrl_日(wk_ctr).Text & "日）" & vbCrLf &
                                        "※マッサージが選択されていません。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .Ctrl_施術A(wk_ctr).Focus()
                        GoTo データ保存エラー_施術
                    End If

                    If .Ctrl_施術B(wk_ctr).Checked = True AndAlso
                       .Ctrl_施術C(wk_ctr).Checked = True Then
                        MessageBox.Show("施術シート [温罨法] を確認してください。（" & .Ctrl_日(wk_ctr).Text & "日）" & vbCrLf &
                                        "※変形徒手矯正術と温罨法の併施は認められません。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .Ctrl_施術C(wk_ctr).Focus()
                        GoTo データ保存エラー_施術
                    End If

                    If .Ctrl_施術B(wk_ctr).Checked = True Then
                        WK_旧施術FLG = 1
                    End If
                Next
            End If

            ' Finds the earliest treated day and compares it as yyyyMMdd text with the care-period
            ' start. For May 2024 with the first treatment on day 3, "20240503" is less than a
            ' start of "20240510", so a warning appears unless WK_旧施術FLG is 1. A missing start is
            ' a hard error.
            WK_施術日 = 0
            For wk_ctr As Integer = 0 To .Ctrl_日.Length - 1
                If .Ctrl_施術A(wk_ctr).Checked = True OrElse .Ctrl_施術B(wk_ctr).Checked = True Then
                    WK_施術日 = wk_ctr + 1
                    Exit For
                End If
            Next

            If WK_施術日 > 0 Then
                '要加療期間
                If WK_開始 = Nothing Then
                    MessageBox.Show("施術シート [要加療期間] が入力されていません。" & vbCrLf &
                                    "確認して下さい。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' Both care-period failures go to labels that show the injury sheet focused on
                    ' the date, instead of the calendar.
                    GoTo 傷病シートを表示_自
                Else
                    WK_開始計算 = WK_開始
                    If Date.Parse(M月度).ToString("yyyyMM") & String.Format("{0:D2}", WK_施術日) < WK_開始計算.ToString("yyyyMMdd") Then
                        If WK_旧施術FLG = 0 Then
                            If MessageBox.Show("施術シート [施術日] が [要加療期間] 未満です。" & vbCrLf &
                                               "このまま保存しますか？" & vbCrLf &
                                               "※要加療期間（開始）は " & WK_開始.ToString("ggy年M月d日", CI_jaJP) & " です。" & vbCrLf &
                                               vbCrLf &
                                               "[はい]で保存、[いいえ]で傷病シート画面に戻ります。", "入力確認",
                                               MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
                                GoTo 傷病シートを表示_自
                            End If
                        End If
                    End If
                End If

            End If

            ' Finds the latest treated day and compares it with the care-period end. WK_施術日 keeps
            ' this last day, which the report check and the receipt default below rely on.
            WK_施術日 = 0
            For wk_ctr As Integer = .Ctrl_日.Length - 1 To 0 Step -1
                If .Ctrl_施術A(wk_ctr).Checked = True OrElse .Ctrl_施術B(wk_ctr).Checked = True Then
                    WK_施術日 = wk_ctr + 1
                    Exit For
                End If
            Next

            If WK_施術日 > 0 Then
                '要加療期間
                If WK_終了 = Nothing Then
                    MessageBox.Show("施術シート [施術日] が [要加療期間] を超えています。" & vbCrLf &
                                    "確認して下さい。" & vbCrLf &
                                    "※要加療期間が入力されていません。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    GoTo 傷病シートを表示_至
                Else
                    ' For May 2024 with the last treatment on day 31, "20240531" against an end of
                    ' "20240520" is an overrun. It is a hard error when K加療期間許可FLG is 0 and a
                    ' warning otherwise.
                    If Date.Parse(M月度).ToString("yyyyMM") & String.Format("{0:D2}", WK_施術日) > WK_終了.ToString("yyyyMMdd") Then

                        If K加療期間許可FLG = 0 Then
                            MessageBox.Show("施術シート [施術日] が [要加療期間] を超えています。" & vbCrLf &
                                        "確認して下さい。" & vbCrLf &
                                        "※要加療期間は " & WK_終了.ToString("ggy年M月d日", CI_jaJP) & " です。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            GoTo 傷病シートを表示_至
                        Else
                            If MessageBox.Show("施術シート [施術日] が [要加療期間] を超えています。" & vbCrLf &
                                               "このまま保存しますか？" & vbCrLf &
                                               "※要加療期間は " & WK_終了.ToString("ggy年M月d日", CI_jaJP) & " です。" & vbCrLf &
                                               vbCrLf &
                                               "[はい]で保存、[いいえ]で傷病シート画面に戻ります。", "入力確認",
                                               MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
                                GoTo 傷病シートを表示_至
                            End If
                        End If
                    End If
                End If

            End If


            ' A filled practitioner number must point to a non-empty M従事施術者名 entry. Text that does
            ' not parse is looked up as index 0.
            For wk_ctr As Integer = 0 To .Ctrl_日.Length - 1
                If String.IsNullOrEmpty(.Ctrl_施術者番号(wk_ctr).Text) = False Then

                    Dim 施術者番号 As Integer = 0
                    Integer.TryParse(.Ctrl_施術者番号(wk_ctr).Text, 施術者番号)
                    If String.IsNullOrEmpty(M従事施術者名(施術者番号)) = True Then
                        MessageBox.Show("施術シート [往療施術者] を確認してください。" & vbCrLf &
                                        CStr(wk_ctr + 1) & "日を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        .Show()
                        .Ctrl_施術者番号(wk_ctr).Focus()
                        GoTo データ保存エラー_施術
                    End If

                End If
            Next


        End With

        With F報告書シート
            ' Issuing a report with no treated day in the calendar is rejected. This path hides
            ' the other forms itself instead of using a label.
            If WK_施術日 = 0 AndAlso '施術日
               .chk_交付.Checked = True Then
                MessageBox.Show("傷病シート　[施術報告書] を確認してください。" & vbCrLf &
                                "（施術が無いため、交付出来ません）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                .Show()
                .交付年.Focus()
                患者シート.Hide()
                F施術シート.Hide()
                F保険証シート.Hide()
                データ保存エラーチェック = False
                Exit Function
            End If
        End With

        ' With at least one treated day and the receipt year, month and day all blank, the receipt
        ' date defaults to the last treated day in M月度's month. The era comes from format gg, and
        ' the year from format yy with leading zeros removed.
        If WK_施術日 > 0 Then
            If K領収書年 = "" AndAlso
                   K領収書月 = "" AndAlso
                   K領収書日 = "" Then
                K領収書年号 = Date.Parse(M月度).ToString("gg", CI_jaJP)
                K領収書年 = Date.Parse(M月度).ToString("yy", CI_jaJP).TrimStart("0"c)
                K領収書月 = Date.Parse(M月度).Month
                K領収書日 = WK_施術日
            End If
        End If
        データ保存エラーチェック = True
        Exit Function


データ保存エラー_患者:
        ' Each error label hides every other form but leaves the one already shown and focused,
        ' and returns False.
        F施術シート.Hide()
        F傷病シート.Hide()
        F保険証シート.Hide()
        データ保存エラーチェック = False
        Exit Function

データ保存エラー_傷病:
        患者シート.Hide()
        F施術シート.Hide()
        F保険証シート.Hide()
        データ保存エラーチェック = False
        Exit Function

データ保存エラー_保険証:
        患者シート.Hide()
        F施術シート.Hide()
        F傷病シート.Hide()
        データ保存エラーチェック = False
        Exit Function

データ保存エラー_報告書:
        患者シート.Hide()
        F施術シート.Hide()
        F傷病シート.Hide()
        F保険証シート.Hide()
        データ保存エラーチェック = False
        Exit Function

データ保存エラー_施術:
        患者シート.Hide()
        F傷病シート.Hide()
        F保険証シート.Hide()
        データ保存エラーチェック = False
        Exit Function

傷病シートを表示_自:
        '2022.03.04
        F傷病シート.Show()
        ' Shows the injury sheet focused on the care-period start and hides the other four forms.
        F傷病シート.同意自年.Focus()
        患者シート.Hide()
        F施術シート.Hide()
        F保険証シート.Hide()
        F報告書シート.Hide()
        データ保存エラーチェック = False
        Exit Function

傷病シートを表示_至:
        ' Same as above but focused on the care-period end field.
        F傷病シート.Show()
        F傷病シート.同意至年.Focus()
        患者シート.Hide()
        F施術シート.Hide()
        F保険証シート.Hide()
        データ保存エラーチェック = False
        Exit Function

    End Function
    ''' <summary>
    ''' Returns False after a minimal treatment-type check fails; otherwise it relabels and re-lays
    ''' out every day of M月度's month, recolours the days, refills the previous-house lists, restores
    ''' earlier selections and recounts treatment and visit days.
    ''' </summary>
    Public Function 施術シート設定() As Boolean

        Dim WK As Integer
        Dim WK_ctr As Integer
        Dim wk_日数 As Integer
        Dim WK_施術組 As String
        Dim WK_施術マ As String
        Dim WK_施術鍼 As String

        Dim wk_日付開始 As Integer
        Dim wk_日付終了 As Integer

        With 患者シート
            ' This is the last day index, not the count. A 31-day month gives 30, so the loops run
            ' over indices 0 to 30.
            wk_日数 = DateTime.DaysInMonth(Date.Parse(M月度).Year, Date.Parse(M月度).Month) - 1

            ' Repeats only the first two treatment-type checks from データ保存エラーチェック, so the calendar
            ' can be built before a full save check.
            If .Opt_鍼灸.Checked = True Then
                If .鍼灸施術内容.SelectedIndex <= 0 Then
                    MessageBox.Show("患者シート [鍼灸施術内容]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    患者シート.Show()
                    .鍼灸施術内容.Focus()
                    GoTo End_患者シート
                End If
            ElseIf .Opt_マッサージ.Checked = True Then
                If String.IsNullOrEmpty(.マッサージ部位数.Text) = True AndAlso
                   String.IsNullOrEmpty(.マッサージ部位数2.Text) = True AndAlso
                   .Chk_右上肢.Checked = False AndAlso
                   .Chk_左上肢.Checked = False AndAlso
                   .Chk_右下肢.Checked = False AndAlso
                   .Chk_左下肢.Checked = False Then

                    MessageBox.Show("患者シート [マッサージ部位数]または[変形徒手肢数]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    患者シート.Show()
                    .マッサージ部位数.Focus()
                    GoTo End_患者シート
                End If
            End If

        End With

        ' Saves each day's previous-house text before the lists are cleared further down, so the
        ' choices can be put back. The 31 slots cover the longest month.
        Dim wk_往療前 As String() = New String(30) {}

        For WK_ctr = 0 To wk_日数
            wk_往療前(WK_ctr) = F施術シート.Ctrl_前患家名(WK_ctr).Text
        Next

        With F施術シート


            .画面制御FLG.Text = "1"


            ' Each of A and B gets one slot width side by side. When only one of them is used, it
            ' is stretched to about two widths.
            wk_日付開始 = .KH施術.Width
            wk_日付終了 = (.KH施術.Width * 2) - 1

            For WK_ctr = 0 To wk_日数
                .Ctrl_施術A(WK_ctr).Text = ""
                .Ctrl_施術B(WK_ctr).Text = ""
                .Ctrl_施術C(WK_ctr).Text = ""
                .Ctrl_施術A(WK_ctr).Visible = False
                .Ctrl_施術B(WK_ctr).Visible = False
                .Ctrl_施術C(WK_ctr).Visible = False

                .Ctrl_施術A(WK_ctr).Width = wk_日付開始
                ' B is reset to its own slot only when an earlier single-control layout left it
                ' widened. It then starts one pixel inside A's right edge.
                If .Ctrl_施術B(WK_ctr).Width <> wk_日付開始 Then
                    .Ctrl_施術B(WK_ctr).Width = wk_日付開始
                    .Ctrl_施術B(WK_ctr).Left = .Ctrl_施術A(WK_ctr).Location.X + wk_日付開始 - 1
                End If

            Next


            WK_施術組 = ""
            WK_施術マ = ""
            WK_施術鍼 = ""
            ' The texts fill three columns: WK_施術マ goes on A, WK_施術組 on B and WK_施術鍼 on C. Massage
            ' gives マ on A, 変 on B when any limb is ticked, and 温 on C when 温罨法等 is above index 0.
            If 患者シート.Opt_マッサージ.Checked = True Then
                WK_施術マ = "マ"

                If 患者シート.Chk_右上肢.Checked = True OrElse
                   患者シート.Chk_左上肢.Checked = True OrElse
                   患者シート.Chk_右下肢.Checked = True OrElse
                   患者シート.Chk_左下肢.Checked = True Then
                    WK_施術組 = "変"
                End If

                If 患者シート.温罨法等.SelectedIndex > 0 Then
                    WK_施術鍼 = "温"
                End If

            ElseIf 患者シート.Opt_鍼灸.Checked = True Then
                ' For acupuncture, index 1 shows 鍼 on A only, index 2 shows 灸 on B only, and any
                ' other index shows both. C shows 電 when an electric-device box is ticked or the
                ' selected item text contains 電.
                If 患者シート.鍼灸施術内容.SelectedIndex = 1 Then
                    WK_施術マ = "鍼"
                ElseIf 患者シート.鍼灸施術内容.SelectedIndex = 2 Then
                    WK_施術組 = "灸"
                Else
                    WK_施術マ = "鍼"
                    WK_施術組 = "灸"

                End If
                If 患者シート.Chk_電気針.Checked = True OrElse
                    患者シート.Chk_電気温灸器.Checked = True OrElse
                    患者シート.Chk_電気光線器具.Checked = True Then
                    WK_施術鍼 = "電"
                End If
                If 患者シート.鍼灸施術内容.Text.Contains("電") = True Then
                    WK_施術鍼 = "電"
                End If

                ' Per-day flag "2" marks the second part count, which only massage uses, so
                ' acupuncture resets it to "1".
                For WK_ctr = 0 To wk_日数
                    If .Ctrl_施術FLG(WK_ctr).Text = "2" Then
                        .Ctrl_施術FLG(WK_ctr).Text = "1"
                    End If
                Next

            End If

            WK = 0
            For WK_ctr = 0 To wk_日数
                If String.IsNullOrEmpty(WK_施術マ) = False Then
                    .Ctrl_施術A(WK_ctr).Text = WK_施術マ
                    .Ctrl_施術A(WK_ctr).Visible = True
                Else
                    ' With no A text, A is unchecked and reset in style, and B is widened to span
                    ' both slots from A's left edge. The B branch below widens A the same way.
                    .Ctrl_施術A(WK_ctr).Checked = False
                    .Ctrl_施術A(WK_ctr).Font = New Font(.KH施術.Font.Name, 12, FontStyle.Regular)
                    .Ctrl_施術A(WK_ctr).BackColor = SystemColors.Control

                    .Ctrl_施術B(WK_ctr).Width = wk_日付終了
                    .Ctrl_施術B(WK_ctr).Left = .Ctrl_施術A(WK_ctr).Left
                End If

                If String.IsNullOrEmpty(WK_施術組) = False Then
                    .Ctrl_施術B(WK_ctr).Text = WK_施術組
                    .Ctrl_施術B(WK_ctr).Visible = True
                Else
                    .Ctrl_施術B(WK_ctr).Checked = False
                    .Ctrl_施術B(WK_ctr).Font = New Font(.KH施術.Font.Name, 12, FontStyle.Regular)
                    .Ctrl_施術B(WK_ctr).BackColor = SystemColors.Control
                    .Ctrl_施術A(WK_ctr).Width = wk_日付終了
                End If

                If String.IsNullOrEmpty(WK_施術鍼) = False Then
                    .Ctrl_施術C(WK_ctr).Text = WK_施術鍼
                    .Ctrl_施術C(WK_ctr).Visible = True
                Else
                    .Ctrl_施術C(WK_ctr).Checked = False
                    .Ctrl_施術C(WK_ctr).Font = New Font(.KH施術.Font.Name, 12, FontStyle.Regular)
                    .Ctrl_施術C(WK_ctr).BackColor = SystemColors.Control
                End If

                ' For massage with a second part count chosen, each day's A shows the full-width
                ' first or second count depending on that day's flag "1" or "2". Without a second
                ' count, any "2" flag is reset to "1".
                If 患者シート.Opt_マッサージ.Checked = True AndAlso
                    患者シート.マッサージ部位数2.SelectedIndex > 0 Then
                    If .Ctrl_施術FLG(WK_ctr).Text = "1" Then
                        .Ctrl_施術A(WK_ctr).Text = StrConv(患者シート.マッサージ部位数.Text, VbStrConv.Wide)
                    ElseIf .Ctrl_施術FLG(WK_ctr).Text = "2" Then
                        .Ctrl_施術A(WK_ctr).Text = StrConv(患者シート.マッサージ部位数2.Text, VbStrConv.Wide)
                    End If
                Else
                    If .Ctrl_施術FLG(WK_ctr).Text = "2" Then
                        .Ctrl_施術FLG(WK_ctr).Text = "1"
                    End If
                End If

                If .Ctrl_施術A(WK_ctr).Checked = True OrElse
                    .Ctrl_施術B(WK_ctr).Checked = True Then
                    WK = WK + 1
                End If

                ' Days with neither A nor B ticked lose their visit and practitioner entries.
                ' Their saved previous-house text is also cleared, so the restore step below skips
                ' them.
                If .Ctrl_施術A(WK_ctr).Checked = False AndAlso
                    .Ctrl_施術B(WK_ctr).Checked = False Then
                    .Ctrl_前患家名(WK_ctr).Visible = False
                    .Ctrl_訪問(WK_ctr).Visible = False

                    .Ctrl_訪問(WK_ctr).Checked = False
                    .Ctrl_訪問(WK_ctr).Text = "訪問"

                    .Ctrl_訪問(WK_ctr).Font = New Font(.KH訪問.Font.Name, 11, FontStyle.Regular)
                    .Ctrl_訪問(WK_ctr).BackColor = SystemColors.Control
                    .Ctrl_施術者番号(WK_ctr).Text = ""
                    .Ctrl_施術者番号(WK_ctr).Visible = False
                    wk_往療前(WK_ctr) = ""
                    .Ctrl_日(WK_ctr).BackColor = SystemColors.Window

                Else
                    ' With home visits on, treated days are coloured IndianRed when no previous
                    ' house is chosen, LightGreen for index 0 and Khaki for any other choice.
                    ' Without home visits, treated days are always LightGreen.
                    If 患者シート.Opt_往療あり.Checked = True Then
                        If .Ctrl_前患家名(WK_ctr).SelectedIndex < 0 Then
                            .Ctrl_日(WK_ctr).BackColor = Color.IndianRed
                        ElseIf .Ctrl_前患家名(WK_ctr).SelectedIndex = 0 Then
                            .Ctrl_日(WK_ctr).BackColor = Color.LightGreen
                        Else
                            .Ctrl_日(WK_ctr).BackColor = Color.Khaki
                        End If
                    Else
                        .Ctrl_日(WK_ctr).BackColor = Color.LightGreen
                    End If
                End If
            Next
            ' The shown treatment-day count includes days with either A or B ticked.
            .lbl_施術日数.Text = WK

            If 患者シート.Opt_往療あり.Checked = True Then
                For WK_ctr = 0 To wk_日数
                    If .Ctrl_施術A(WK_ctr).Checked = True OrElse
                        .Ctrl_施術B(WK_ctr).Checked = True Then
                        .Ctrl_前患家名(WK_ctr).Visible = True
                    End If


                    ' Each day's list is rebuilt as "－", then "施術所", then every non-empty M往療明細データ
                    ' name in order. Clearing it drops the current text, which is why it was saved
                    ' in wk_往療前 beforehand.
                    .Ctrl_前患家名(WK_ctr).Items.Clear()

                    .Ctrl_前患家名(WK_ctr).Items.Add("－")
                    .Ctrl_前患家名(WK_ctr).Items.Add("施術所")
                    For WK = 0 To 15
                        If String.IsNullOrEmpty(M往療明細データ(WK).前患家名) = False Then
                            .Ctrl_前患家名(WK_ctr).Items.Add(M往療明細データ(WK).前患家名)
                        End If
                    Next
                Next
            Else
                For WK_ctr = 0 To wk_日数
                    .Ctrl_前患家名(WK_ctr).Visible = False
                    .Ctrl_前患家名(WK_ctr).Items.Clear()
                    .Ctrl_訪問(WK_ctr).Visible = False
                    .Ctrl_訪問(WK_ctr).Checked = False
                    .Ctrl_訪問(WK_ctr).Text = "訪問"
                    .Ctrl_訪問(WK_ctr).Font = New Font(.KH訪問.Font.Name, 11, FontStyle.Regular)
                    .Ctrl_訪問(WK_ctr).BackColor = SystemColors.Control
                Next
            End If


        End With

        往療Gd内容 = New 往療内容(15) {}
        往療Gd内容(0).行 = CInt("0")
        往療Gd内容(0).前患家名 = 患者シート.施術所_前患家名.Text
        往療Gd内容(0).住所 = 患者シート.施術所_住所.Text
        ' Row 0 of 往療Gd内容, created just above, describes the clinic itself; its distance stays 0
        ' when the text is not numeric. The rows after it are filled in order from the non-empty
        ' M往療明細データ entries.
        If IsNumeric(患者シート.施術所_距離.Text) Then
            往療Gd内容(0).距離 = CDec(Double.Parse(患者シート.施術所_距離.Text))
        End If

        ' Empty detail entries are skipped, so list index n (from 1 up) matches row n−1. Index 1
        ' "施術所" maps to row 0, and index 2 (the first non-empty name) maps to row 1.
        WK = 1
        For WK_ctr = 0 To 15
            If String.IsNullOrEmpty(M往療明細データ(WK_ctr).前患家名) = False Then
                往療Gd内容(WK).行 = WK
                往療Gd内容(WK).前患家名 = M往療明細データ(WK_ctr).前患家名
                往療Gd内容(WK).住所 = M往療明細データ(WK_ctr).住所
                If IsNumeric(M往療明細データ(WK_ctr).距離) = True Then
                    往療Gd内容(WK).距離 = CDec(Double.Parse(M往療明細データ(WK_ctr).距離))
                End If
                WK = WK + 1
            End If
        Next


        Dim wk_往療数 As Integer
        Dim wk_定型距離 As Decimal

        If 患者シート.Opt_往療あり.Checked = True Then

            With F施術シート
                For WK_ctr = 0 To wk_日数
                    ' Reassigns each saved name. If the text reads back empty, the name is no
                    ' longer in the list, so the user is told and the day is marked IndianRed with
                    ' its visit box reset.
                    If wk_往療前(WK_ctr) <> "" Then
                        .Ctrl_前患家名(WK_ctr).Text = wk_往療前(WK_ctr).ToString
                        If String.IsNullOrEmpty(.Ctrl_前患家名(WK_ctr).Text) = False Then

                            wk_定型距離 = 0
                            ' Picks the row for the selected list index. A distance above 0 shows
                            ' the visit box, while "－", an unmatched entry or a zero distance
                            ' hides and resets it.
                            WK = CInt(.Ctrl_前患家名(WK_ctr).SelectedIndex) - 1
                            If WK >= 0 Then wk_定型距離 = 往療Gd内容(WK).距離
                            If wk_定型距離 > 0 Then
                                .Ctrl_訪問(WK_ctr).Visible = True
                            Else
                                .Ctrl_訪問(WK_ctr).Visible = False
                                .Ctrl_訪問(WK_ctr).Checked = False
                                .Ctrl_訪問(WK_ctr).Text = "訪問"
                                .Ctrl_訪問(WK_ctr).Font = New Font(.KH訪問.Font.Name, 11, FontStyle.Regular)
                                .Ctrl_訪問(WK_ctr).BackColor = SystemColors.Control
                            End If
                        Else
                            MessageBox.Show("[前患家名] " & wk_往療前(WK_ctr) & " が変更されました。" & vbCrLf &
                                            "施術" & CStr(WK_ctr + 1) & "日を確認してください。", "施術シート", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            .Ctrl_日(WK_ctr).BackColor = Color.IndianRed
                            .Ctrl_訪問(WK_ctr).Visible = False
                            .Ctrl_訪問(WK_ctr).Checked = False
                            .Ctrl_訪問(WK_ctr).Text = "訪問"
                            .Ctrl_訪問(WK_ctr).Font = New Font(.KH訪問.Font.Name, 11, FontStyle.Regular)
                            .Ctrl_訪問(WK_ctr).BackColor = SystemColors.Control

                        End If
                    End If
                Next

                ' Counts treated days whose previous house is at index 1 or above, and adds 1 to
                ' 回数 on the row whose name matches. 回数 starts at 0 because 往療Gd内容 was recreated
                ' above.
                wk_往療数 = 0
                For WK_ctr = 0 To wk_日数
                    If .Ctrl_施術A(WK_ctr).Checked = True OrElse .Ctrl_施術B(WK_ctr).Checked = True Then
                        If .Ctrl_前患家名(WK_ctr).SelectedIndex >= 1 Then
                            wk_往療数 = wk_往療数 + 1

                            For WK = 0 To 15
                                If 往療Gd内容(WK).前患家名 = .Ctrl_前患家名(WK_ctr).Text Then
                                    往療Gd内容(WK).回数 += 1
                                    Exit For
                                End If
                            Next
                        End If
                    End If
                Next

                .lbl_往療日数.Text = wk_往療数

            End With
        End If

        施術シート設定 = True

        Exit Function

' Reached only from the treatment-type checks, which already showed 患者シート; the other three forms
' are hidden and False is returned.
End_患者シート:
        F施術シート.Hide()
        F傷病シート.Hide()
        F保険証シート.Hide()
        施術シート設定 = False
        Exit Function

    End Function

End Module
