' Checks a month of treatment-calendar input on this form, saves it to three patient tables, and
' resets the form. The per-day control arrays (Ctrl_日, Ctrl_施術A/B/C, Ctrl_訪問, Ctrl_前患家名,
' Ctrl_施術者番号, Ctrl_施術FLG) are indexed by day minus one. データ保存 runs its checks in a fixed order;
' each one either blocks with an error or asks Yes/No, and False means nothing was written. Only
' after every check passes does it open a transaction on Cnn, through the shared Cmd, to update
' E_患者シート and E_患者シート（傷病） and replace the E_患者シート（施術） row. K加療期間許可FLG is loaded from the database
' during the save, and 画面クリア sets it back to 0 along with blanking and hiding every control.
Partial Public Class 施術カレンダー入力
    Inherits System.Windows.Forms.Form

    Public Function データ保存() As Boolean

        ' db初療日 is empty for a patient without an injury row: the date then stays 0001/01/01 and
        ' the first-treatment check below is skipped.
        Dim 初療年月日 As Date
        Date.TryParse(db初療日.Text, 初療年月日)

        ' Comparing only year and month decides whether the first treatment falls in this billing
        ' month. An empty or unparsable 初療日 gives year 0001, which never matches, so the Else
        ' branch clears and disables the first-exam fee.
        If 初療年月日.ToString("yyyyMM") = Date.Parse(M月度).ToString("yyyyMM") Then

            '---------------------------------------------------------------------
            '　施術日チェック　（初療年月日が一致しているか）
            '---------------------------------------------------------------------
            Dim 施術日 As Integer = 0

            ' Finds the earliest day with massage (A) or B checked. Index 0 is day 1, so a first
            ' check at index 4 gives day 5.
            For ii As Integer = 0 To Ctrl_日.Length - 1
                If Ctrl_施術A(ii).Checked Or Ctrl_施術B(ii).Checked Then
                    施術日 = ii + 1
                    Exit For
                End If
            Next
            If 施術日 > 0 Then

                ' A first treatment day earlier than the first-treatment day blocks saving. A
                ' later day only asks for confirmation. For example, with the first treatment on
                ' the 10th, a day of 5 is rejected and a day of 12 prompts.
                If 施術日 < 初療年月日.Day Then
                    MessageBox.Show("[施術日]を確認してください。" & vbCrLf &
                                        "[初療年月日]より以前の日付が選択されています。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False

                ElseIf 施術日 <> 初療年月日.Day Then
                    If MessageBox.Show("[初療年月日]と [施術日]が一致しません。" & vbCrLf &
                                       "このまま保存してもよろしいですか？" & vbCrLf & vbCrLf &
                                       "[はい]で保存、[いいえ]で戻ります。", "入力確認", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.No Then
                        Return False
                    End If
                End If

            End If

        Else
            Chk_初検料.Checked = False
            Chk_初検料.Enabled = False
        End If
        ' Index 0 means the billing month itself, not a later month. In that case both
        ' resubmission flags are forced off before they are written to 返戻FLG.
        If 集計月度.SelectedIndex = 0 Then
            Chk_返戻会.Checked = False
            Chk_返戻保.Checked = False
        End If

        '---------------------------------------------------------------------
        '　提出回数　チェック
        '---------------------------------------------------------------------
        Dim FLG1 As Integer = 0
        Integer.TryParse(提出回数.Text, FLG1)
        ' Text that is not a number parses to 0, so it fails the same way as an out-of-range
        ' count. The accepted range is 1 to 999.
        If FLG1 < 1 OrElse FLG1 > 999 Then
            MessageBox.Show("[提出回数]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            提出回数.Focus()
            Return False
        End If

        '---------------------------------------------------------------------
        '　変更前チェック施術を往療で行った時　変更先の患家は？　（月中の変更を想定）
        '　2020.03.01	運用
        '---------------------------------------------------------------------
        If db往療.Text = "1" Then
            ' When house-call treatment is on, every treated day must have a previous-home entry
            ' selected. Days with no treatment are not checked.
            For ii As Integer = 0 To Ctrl_日.Length - 1
                If Ctrl_前患家名(ii).SelectedIndex = -1 Then
                    If Ctrl_施術A(ii).Checked Or Ctrl_施術B(ii).Checked Then
                        MessageBox.Show("[前患家名]を確認してください。" & vbCrLf &
                                        "（" & Ctrl_日(ii).Text & "日 前患家名が選択されていません）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Ctrl_前患家名(ii).BackColor = Color.IndianRed
                        Ctrl_前患家名(ii).Focus()
                        Return False
                    End If
                End If
            Next
        End If

        '---------------------------------------------------------------------
        '　施術別、各セル　チェック　（変形徒手矯正術の確認用）
        '　月度が、2020年12月以降
        '---------------------------------------------------------------------
        Dim MF1 As Integer = 0
        ' After removing the slashes, the month is compared as an ordinal string. "2020/12/01"
        ' becomes "20201201", which passes; "2020/11/01" does not.
        If (db施術別.Text = "0") AndAlso (Replace(M月度, "/", "") >= "20201201") Then

            For ii As Integer = 0 To Ctrl_日.Length - 1
                ' For each day in order, B without A is rejected, and B together with C is
                ' rejected. Any day with B sets MF1, which later suppresses the start-of-period
                ' warning.
                If Ctrl_施術B(ii).Checked AndAlso Not Ctrl_施術A(ii).Checked Then
                    MessageBox.Show("[変形徒手矯正術]を確認してください。（" & Ctrl_日(ii).Text & "日）" & vbCrLf &
                                    "※マッサージが選択されていません。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Ctrl_施術A(ii).Focus()
                    Return False

                ElseIf Ctrl_施術B(ii).Checked AndAlso Ctrl_施術C(ii).Checked Then
                    MessageBox.Show("[温罨法]を確認してください。（" & Ctrl_日(ii).Text & "日）" & vbCrLf &
                                    "※変形徒手矯正術と温罨法の併施は認められません。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Ctrl_施術C(ii).Focus()
                    Return False

                ElseIf Ctrl_施術B(ii).Checked Then
                    MF1 = 1
                End If
            Next
        End If

        '---------------------------------------------------------------------
        '　施術終了／施術日／加療期間を確認　（加療期間を取得） [E_患者シート（傷病）]
        '---------------------------------------------------------------------
        Cmd.CommandText = "SELECT 同意要加療期間_自（年号） AS S年号, 同意要加療期間_自（年） AS S年, 同意要加療期間_自（月） AS S月, 同意要加療期間_自（日） AS S日," &
                          " 同意要加療期間_至（年号） AS E年号, 同意要加療期間_至（年） AS E年, 同意要加療期間_至（月） AS E月, 同意要加療期間_至（日） AS E日," &
                          " 加療期間許可FLG FROM [E_患者シート（傷病）] WHERE (患者ID=@患者ID)"
        Cmd.Parameters.Clear()
        Cmd.Parameters.Add("@患者ID", OleDb.OleDbType.VarChar).Value = 患者ID.Text
        ' Reads only the first injury row for the patient. If there is none, db要加療日S/E and
        ' K加療期間許可FLG keep whatever values they had before.
        Rdr = Cmd.ExecuteReader
        If Rdr.HasRows = True Then
            Rdr.Read()

            Dim DD As Date
            Dim SD As String = "0000/00/00"
            Dim ED As String = "0000/00/00"

            ' Year, month and day all zero means no date was entered. The text then stays
            ' "0000/00/00", which fails to parse later and counts as missing.
            If (Rdr("S年").ToString <> "0") OrElse (Rdr("S月").ToString <> "0") OrElse (Rdr("S日").ToString <> "0") Then
                ' Builds an era-based text such as era + "3年4月1日" and parses it with CI_jaJP. If
                ' the parse fails, the "0000/00/00" placeholder is kept.
                If Date.TryParse(Rdr("S年号").ToString & Rdr("S年").ToString & "年" & Rdr("S月").ToString & "月" & Rdr("S日").ToString & "日", CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, DD) Then
                    SD = DD.ToString("yyyy/MM/dd")
                End If
            End If
            db要加療日S.Text = SD

            If (Rdr("E年").ToString <> "0") OrElse (Rdr("E月").ToString <> "0") OrElse (Rdr("E日").ToString <> "0") Then
                If Date.TryParse(Rdr("E年号").ToString & Rdr("E年").ToString & "年" & Rdr("E月").ToString & "月" & Rdr("E日").ToString & "日", CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, DD) Then
                    ED = DD.ToString("yyyy/MM/dd")
                End If
            End If
            db要加療日E.Text = ED

            K加療期間許可FLG = Rdr("加療期間許可FLG")

        End If
        ' The reader is closed here because Cmd is reused for every later statement.
        Rdr.Close()

        '加療期間開始から確認
        Dim FLG2 As Integer = 0
        ' FLG2 is the first treated day, found the same way as 施術日. It is checked against the
        ' start of the required treatment period.
        For ii As Integer = 0 To Ctrl_日.Length - 1
            If Ctrl_施術A(ii).Checked Or Ctrl_施術B(ii).Checked Then
                FLG2 = ii + 1
                Exit For
            End If
        Next
        If FLG2 > 0 Then
            Dim DD As Date
            Date.TryParse(db要加療日S.Text, DD)

            If DD = Date.MinValue Then
                'エラー　加療期間開始　入力されていない
                MessageBox.Show("[施術日]が [要加療期間]未満です。" & vbCrLf &
                                "確認して下さい。" & vbCrLf &
                                "（要加療期間が入力されていません）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            Else
                ' Builds yyyyMMdd for the first treated day and compares it as a string. With
                ' month 2021/04 and day 3, "20210403" < "20210410" means the day is before the
                ' period start.
                If (Date.Parse(M月度).ToString("yyyyMM") & String.Format("{0:D2}", FLG2)) < DD.ToString("yyyyMMdd") Then
                    ' When any B treatment was found, a day before the period start is saved
                    ' without asking.
                    If MF1 = 0 Then
                        '変形徒手矯正術がない時のみ確認する
                        If MessageBox.Show("[施術日] が [要加療期間]未満です。" & vbCrLf &
                                       "このまま保存しますか？" & vbCrLf &
                                       "※要加療期間（開始）は " & DD.ToString("ggy年M月d日", CI_jaJP) & " です。" & vbCrLf & vbCrLf &
                                       "[はい]で保存、[いいえ]で戻ります。", "入力確認", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.No Then
                            Return False
                        End If
                    End If
                End If

            End If
        End If

        '加療期間終了から確認
        Dim FLG3 As Integer = 0
        ' Scans backwards to find the last treated day. FLG3 stays 0 only when no day has A or B
        ' checked, and that case is checked below.
        For ii As Integer = Ctrl_日.Length - 1 To 0 Step -1
            If Ctrl_施術A(ii).Checked Or Ctrl_施術B(ii).Checked Then
                FLG3 = ii + 1
                Exit For
            End If
        Next
        If FLG3 > 0 Then
            Dim DD As Date
            Date.TryParse(db要加療日E.Text, DD)

            If DD = Date.MinValue Then
                'エラー　加療期間終了　入力されていない
                MessageBox.Show("[施術日]が [要加療期間]を超えています。" & vbCrLf &
                                "確認して下さい。" & vbCrLf &
                                "（要加療期間が入力されていません）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            Else
                If (Date.Parse(M月度).ToString("yyyyMM") & String.Format("{0:D2}", FLG3)) > DD.ToString("yyyyMMdd") Then
                    ' If the permission flag is 0, a day past the period end is a hard error. Any
                    ' other value only asks for confirmation.
                    If K加療期間許可FLG = 0 Then
                        'エラー　加療期間終了　期間を超えている
                        MessageBox.Show("[施術日]が [要加療期間]を超えています。" & vbCrLf &
                                        "確認して下さい。" & vbCrLf &
                                        "※要加療期間は " & DD.ToString("ggy年M月d日", CI_jaJP) & "です。" & vbCrLf,
                                        "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    Else
                        '警告　加療期間終了　期間を超えている  経過所見に記載有
                        If MessageBox.Show("[施術日]が [要加療期間]を超えています。" & vbCrLf &
                                           "このまま保存してもよろしいですか？" & vbCrLf &
                                           "※要加療期間は " & DD.ToString("ggy年M月d日", CI_jaJP) & "です。" & vbCrLf & vbCrLf &
                                           "[はい]で保存、[いいえ]で戻ります。", "入力確認",
                                           MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.No Then
                            Return False
                        End If
                    End If
                End If
            End If
        End If

        '---------------------------------------------------------------------
        '　交付料　チェック
        '---------------------------------------------------------------------
        If FLG3 = 0 Then
            If db交付料.Text = "1" Then
                MessageBox.Show("[施術報告書]を確認してください。" & vbCrLf &
                                "（交付されているため、施術無しの登録は出来ません）",
                                "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
        End If

        '---------------------------------------------------------------------
        '　施術者　チェック
        '　施術者番号　有り　M従事施術者名(ii) "" 
        '---------------------------------------------------------------------
        For ii As Integer = 0 To Ctrl_日.Length - 1
            If Not String.IsNullOrEmpty(Ctrl_施術者番号(ii).Text) Then
                Dim FLG5 As Integer = 0
                Integer.TryParse(Ctrl_施術者番号(ii).Text, FLG5)
                ' Text that is not numeric parses to 0, so entry 0 of M従事施術者名 is looked up. An
                ' empty name for the number blocks the save.
                If String.IsNullOrEmpty(M従事施術者名(FLG5)) Then
                    MessageBox.Show("[往療施術者]を確認してください。" & vbCrLf &
                                    (ii + 1) & "日を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Ctrl_施術者番号(ii).Focus()
                    Return False
                End If
            End If
        Next

        ' All checks are done by this point. The writes below run as one transaction, so a failure
        ' anywhere rolls back every table.
        Try
            'トランザクション開始
            OLETxn = Cnn.BeginTransaction

            Cmd.Transaction = OLETxn

            '---------------------------------------------------------------------
            '　変更後の登録処理
            '---------------------------------------------------------------------
            '---------------------------------------------------------------------
            '　患者シート 更新
            '---------------------------------------------------------------------
            ToolStripStatusLabel.Text = " 患者シート 更新中..."
            ' DoEvents lets the status label repaint before the database call blocks the UI
            ' thread.
            System.Windows.Forms.Application.DoEvents()

            Dim MV1 As Integer = 0
            ' Maps the outcome list positions 0 to 3 onto the stored codes 1 to 4. No selection
            ' (-1) stores 0.
            If 転帰.SelectedIndex = 0 Then
                MV1 = 1
            ElseIf 転帰.SelectedIndex = 1 Then
                MV1 = 2
            ElseIf 転帰.SelectedIndex = 2 Then
                MV1 = 3
            ElseIf 転帰.SelectedIndex = 3 Then
                MV1 = 4
            End If

            Dim DD1 As Date
            ' The stored billing month is the working month moved forward by the list index. Index
            ' 2 on 2021/04/01 gives 2021/06/01.
            If 集計月度.SelectedIndex = 0 Then
                DD1 = Date.Parse(M月度)
            Else
                DD1 = Date.Parse(M月度).AddMonths(集計月度.SelectedIndex)
            End If

            Dim GG As String = ""
            Dim YY As String = ""
            Dim MM As String = ""
            Dim DD As String = ""
            ' The receipt date is the last treated day of the month, filled only when one exists.
            ' The era year has its leading zero trimmed, so "03" becomes "3". Otherwise all four
            ' fields are written as empty strings.
            If FLG3 <> 0 Then
                GG = Date.Parse(M月度).ToString("gg", CI_jaJP)
                YY = Date.Parse(M月度).ToString("yy", CI_jaJP).TrimStart("0")
                MM = Date.Parse(M月度).Month
                DD = FLG3
            End If

            '---------------------------------------
            Cmd.CommandText = "UPDATE [E_患者シート] SET 転帰=" & MV1 & ",集計月度='" & DD1.ToString("yyyy/MM/dd") & "',レセプト回数=" & FLG1 & ",返戻FLG=" &
                              IIf(Chk_返戻会.Checked, 1, IIf(Chk_返戻保.Checked, 2, 0)) & "," &
                              "初検料FLG=" & IIf(Chk_初検料.Checked, 1, 0) & "," &
                              "連続発行FLG=" & IIf(Btn_連続発行.Checked, 1, 0) & "," &
                             "施術終了FLG=" & IIf(Chk_施術終了.Checked, 1, 0) & "," &
                             "[領収書（年号）]='" & GG & "'," &
                             "[領収書（年）]='" & YY & "'," &
                             "[領収書（月）]='" & MM & "'," &
                             "[領収書（日）]='" & DD & "'" &
                             " WHERE 患者ID=@患者ID"
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@患者ID", OleDb.OleDbType.VarChar).Value = 患者ID.Text
            Cmd.ExecuteNonQuery()

            '---------------------------------------
            '　患者シート（傷病）
            '---------------------------------------
            ToolStripStatusLabel.Text = " 患者シート（傷病） 更新中..."
            System.Windows.Forms.Application.DoEvents()

            Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET 施術経過所見=@経過所見 WHERE (患者ID=@患者ID)"
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@経過所見", OleDb.OleDbType.VarChar).Value = 経過所見.Text.Trim
            Cmd.Parameters.Add("@患者ID", OleDb.OleDbType.VarChar).Value = 患者ID.Text
            Cmd.ExecuteNonQuery()

            '---------------------------------------------------------------------
            '　施術データ　取込
            '---------------------------------------------------------------------
            ToolStripStatusLabel.Text = " 患者シート（施術） 更新中..."
            System.Windows.Forms.Application.DoEvents()

            Dim XX As Integer
            Dim MA As String = ""
            Dim MB As String = ""
            Dim MC As String = ""
            Dim MH As String = ""
            Dim MK As String = ""
            Dim MS As String = ""

            'すでに登録があればクリアして登録
            Cmd.CommandText = "DELETE FROM [E_患者シート（施術）] WHERE (患者ID=@患者ID)"
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@患者ID", OleDb.OleDbType.VarChar).Value = 患者ID.Text
            Cmd.ExecuteNonQuery()

            For XX = 0 To Ctrl_日.Length() - 1
                ' A checked A stores that day's 施術FLG value instead of 1. Text that is not numeric
                ' throws here, which sends the save to the Catch and rolls it back.
                MA += "," & IIf(Ctrl_施術A(XX).Checked, Integer.Parse(Ctrl_施術FLG(XX).Text), 0)
                MB += "," & IIf(Ctrl_施術B(XX).Checked, 1, 0)
                MC += "," & IIf(Ctrl_施術C(XX).Checked, 1, 0)
                MK += ",@前患家名" & XX
                MS += "," & If(String.IsNullOrEmpty(Ctrl_施術者番号(XX).Text), 0, Integer.Parse(Ctrl_施術者番号(XX).Text))
                If Not Ctrl_訪問(XX).Checked Then
                    MH += ",0"
                Else
                    ' Only the labels 訪１ to 訪４ map to codes 1 to 4. Any other text on a checked
                    ' visit box stores 0.
                    Select Case Ctrl_訪問(XX).Text
                        Case "訪１"
                            MH += ",1"
                        Case "訪２"
                            MH += ",2"
                        Case "訪３"
                            MH += ",3"
                        Case "訪４"
                            MH += ",4"
                        Case Else
                            MH += ",0"
                    End Select
                End If
            Next
            ' After the loop, XX equals the number of days. The padding fills the columns up to
            ' day 31: for a 30-day month this adds one zero, or '' for the previous-home column.
            For ZZ As Integer = XX + 1 To 31
                MA += ",0"
                MB += ",0"
                MC += ",0"
                MH += ",0"
                MK += ",''"
                MS += ",0"
            Next
            ' The VALUES list has no column names, so the table's column order must match. That
            ' order is the ID, then 31 values each of A, B, C, previous home, practitioner number
            ' and visit code.
            Cmd.CommandText = "INSERT INTO [E_患者シート（施術）] VALUES(@患者ID" & MA & MB & MC & MK & MS & MH & ")"
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@患者ID", OleDb.OleDbType.VarChar).Value = 患者ID.Text
            ' Parameters are added in the same order as the @前患家名 placeholders. The padded days
            ' use literal '' and need no parameter. Untreated days store an empty previous home.
            For ii As Integer = 0 To Ctrl_日.Length() - 1
                If Ctrl_施術A(ii).Checked Or Ctrl_施術B(ii).Checked Then
                    Cmd.Parameters.Add("@前患家名" & XX, OleDb.OleDbType.VarChar).Value = Ctrl_前患家名(ii).Text
                Else
                    Cmd.Parameters.Add("@前患家名" & XX, OleDb.OleDbType.VarChar).Value = ""
                End If
            Next
            Cmd.ExecuteNonQuery()

            OLETxn.Commit() 'トランザクション　正常終了

            ToolStripStatusLabel.Text = ""

        Catch ex As Exception
            ' Rollback undoes the patient sheet updates and the delete/insert together. The method
            ' then reports the exception message and returns False.
            If OLETxn IsNot Nothing Then
                OLETxn.Rollback() 'トランザクション　異常終了
            End If
            ToolStripStatusLabel.Text = ""
            MessageBox.Show("エラーが発生しました。保存処理を中断します。" & vbCrLf & ex.Message,
                            "保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Err.Clear()
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Resets the form to its empty state before another patient is loaded. The per-day controls
    ''' are hidden and emptied, and the hidden db* fields are set to "" or "0" defaults.
    ''' </summary>
    Public Sub 画面クリア()

        lbl_患者名.Text = ""
        lbl_傷病名.Text = ""

        転帰.SelectedIndex = -1
        集計月度.SelectedIndex = -1
        Chk_返戻会.Checked = False
        Chk_返戻保.Checked = False
        Chk_施術終了.Checked = False
        Chk_初検料.Checked = False
        Chk_初検料.Enabled = False
        提出回数.Text = ""
        経過所見.Text = ""
        Btn_連続発行.Checked = False
        lbl_施術日数.Text = ""
        lbl_往療日数.Text = ""
        画面制御FLG.Text = "1"

        ' Each day's checkboxes get their text, colour, 12-point font and width back from the KH施術
        ' template. The visit box uses a 10-point font instead.
        For ii As Integer = 0 To Ctrl_日.Length - 1
            Ctrl_施術A(ii).Width = KH施術.Width
            Ctrl_施術A(ii).Checked = False
            Ctrl_施術B(ii).Checked = False
            Ctrl_施術C(ii).Checked = False
            Ctrl_訪問(ii).Checked = False

            Ctrl_施術A(ii).Text = ""
            Ctrl_施術B(ii).Text = ""
            Ctrl_施術C(ii).Text = ""
            Ctrl_訪問(ii).Text = "訪問"
            Ctrl_施術FLG(ii).Text = "0"

            Ctrl_施術A(ii).Visible = False
            Ctrl_施術B(ii).Visible = False
            Ctrl_施術C(ii).Visible = False
            Ctrl_訪問(ii).Visible = False

            Ctrl_前患家名(ii).SelectedIndex = -1
            ' The previous-home choices are removed, so they have to be loaded again before the
            ' selection check in データ保存 can pass.
            Ctrl_前患家名(ii).Items.Clear()
            Ctrl_前患家名(ii).Visible = False

            Ctrl_施術者番号(ii).Text = ""
            Ctrl_施術者番号(ii).Visible = False

            Ctrl_日(ii).BackColor = SystemColors.Window
            Ctrl_施術A(ii).BackColor = SystemColors.Control
            Ctrl_施術B(ii).BackColor = SystemColors.Control
            Ctrl_施術C(ii).BackColor = SystemColors.Control
            Ctrl_訪問(ii).BackColor = SystemColors.Control

            Ctrl_施術A(ii).Font = New Font(KH施術.Font.Name, 12, FontStyle.Regular)
            Ctrl_施術B(ii).Font = New Font(KH施術.Font.Name, 12, FontStyle.Regular)
            Ctrl_施術C(ii).Font = New Font(KH施術.Font.Name, 12, FontStyle.Regular)
            Ctrl_訪問(ii).Font = New Font(KH施術.Font.Name, 10, FontStyle.Regular)

            Ctrl_施術A(ii).Width = KH施術.Width
            ' When B was widened, its width is restored and it is moved back next to A. It
            ' overlaps A by one pixel: left = A.X + template width - 1.
            If Ctrl_施術B(ii).Width <> KH施術.Width Then
                Ctrl_施術B(ii).Width = KH施術.Width
                Ctrl_施術B(ii).Left = Ctrl_施術A(ii).Location.X + KH施術.Width - 1
            End If
        Next

        ' Empties the grid and returns it to its normal height and button caption. 経過所見 is placed
        ' back over its label at the patient-name font size.
        If DataGridView.RowCount <> 0 Then
            DataGridView.Rows.Clear()
        End If
        DataGridView.Height = 128
        Btn_拡大表示.Text = "拡大" & vbCrLf & "表示"

        経過所見.Top = lbl_経過所見.Top
        経過所見.Height = lbl_経過所見.Height
        経過所見.Font = New Font(経過所見.Font.Name, lbl_患者名.Font.Size, FontStyle.Regular)

        db保険種別.Text = ""
        db負担割合.Text = ""
        db施術別.Text = ""
        dbマ部位数1.Text = ""
        dbマ部位数2.Text = ""
        db変肢数.Text = ""
        db温罨.Text = ""
        db鍼灸.Text = ""
        db電気針.Text = "0"
        db電気温灸器.Text = "0"
        db電気光線器具.Text = "0"
        db施術部位_躰幹.Text = "0"
        db施術部位_右上肢.Text = "0"
        db施術部位_右下肢.Text = "0"
        db施術部位_左上肢.Text = "0"
        db施術部位_左下肢.Text = "0"
        db施術部位2_躰幹.Text = "0"
        db施術部位2_右上肢.Text = "0"
        db施術部位2_右下肢.Text = "0"
        db施術部位2_左上肢.Text = "0"
        db施術部位2_左下肢.Text = "0"
        db変形部位_右上肢.Text = "0"
        db変形部位_右下肢.Text = "0"
        db変形部位_左上肢.Text = "0"
        db変形部位_左下肢.Text = "0"
        db往療.Text = "0"
        db初療日.Text = ""
        db要加療日S.Text = ""
        db要加療日E.Text = ""
        db傷病名.Text = ""
        db傷病名他.Text = ""
        db主要症状.Text = ""
        db交付料.Text = "0"
        ' Resets the permission loaded by データ保存, so a patient without an injury row gets the
        ' strict end-of-period error.
        K加療期間許可FLG = 0

    End Sub

End Class
