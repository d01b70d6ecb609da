' Resets, deletes and saves a patient record, and lets the user pick a processing mode that
' unlocks the rest of the screen. 画面クリア restores defaults on this form and on the linked sheets
' F傷病シート, F保険証シート, F報告書シート and F施術シート. It also empties the module-level receipt and consent values
' and reloads the condition-name list from M_傷病 with Cmd and Rdr. Deleting removes the patient's
' rows from six E_患者シート tables in one transaction, and saving runs its check steps in a fixed
' order, stopping at the first False. Both call 画面クリア on success and then set control states from
' the first character of 処理区分.
Partial Public Class 患者シート
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts every input back to its blank or default state; it runs after a successful delete or
    ''' save. It also reads from the database, so Cnn must be open and no other reader may be open
    ''' on Cmd when it is called.
    ''' </summary>
    Public Sub 画面クリア()

        ' [患者情報]クリア
        患者名.Text = ""
        カナ.Text = ""
        Opt_男性.Checked = True
        年号.SelectedIndex = -1 ' AlwaysはダメDropDownに変更するため
        年号.SelectedIndex = -1 ' AlwaysはダメDropDownに変更するため
        年.Text = ""
        月.Text = ""
        日.Text = ""
        年齢.Text = ""
        続柄.Text = ""
        続柄.SelectedIndex = -1 ' AlwaysはダメDropDownに変更するため


        ' [保険情報]クリア
        Chk_世帯主でない本人.Checked = False
        保険種別.SelectedIndex = -1 ' AlwaysはダメDropDownに変更するため
        保険種別.SelectedIndex = -1 ' AlwaysはダメDropDownに変更するため
        Opt_高齢負担1割.Checked = True
        まる福.SelectedValue = 0
        自己負担額.Text = ""
        Opt_自己負担なし.Checked = True


        ' [診察依頼内容]クリア
        Opt_鍼灸.Checked = True
        鍼灸施術内容.SelectedIndex = -1 ' AlwaysはダメDropDownに変更するため
        鍼灸施術内容.SelectedIndex = -1 ' AlwaysはダメDropDownに変更するため
        マッサージ部位数.SelectedIndex = -1
        マッサージ部位数2.SelectedIndex = -1
        温罨法等.SelectedIndex = -1
        Chk_電気針.Checked = False
        Chk_電気温灸器.Checked = False
        Chk_電気光線器具.Checked = False
        Chk_右上肢.Checked = False
        Chk_左上肢.Checked = False
        Chk_右下肢.Checked = False
        Chk_左下肢.Checked = False

        Opt_往療なし.Checked = True
        往療理由.Text = ""
        往療理由.Text = "" ' いずれはサイズアップするため分岐時にもう一度クリア
        Chk_往療理由1.Checked = False
        Chk_往療理由2.Checked = False
        Chk_往療理由3.Checked = False

        VScrollBar.Value = 0
        施術所_距離.Text = ""
        施術所_特別地域.Checked = False

        ' Empties all 16 in-memory visit detail entries (indexes 0 to 15), although only four
        ' on-screen rows are cleared below, and the scroll bar above goes back to 0.
        For 配列ID As Integer = 0 To 15
            M往療明細データ(配列ID).往療ID = ""
            M往療明細データ(配列ID).前患家名 = ""
            M往療明細データ(配列ID).住所 = ""
            M往療明細データ(配列ID).距離 = ""
            M往療明細データ(配列ID).特別地域 = 0
        Next

        '   ***** [往療距離] 表示制御 ****
        For イ As Integer = 0 To 3
            ' The integer is converted to text, so the four rows are labelled "1" to "4", e.g.
            ' index 0 shows "1".
            Ctrl_行(イ).Text = イ + 1
            Ctrl_往療ID(イ).Text = ""
            Ctrl_前患家名(イ).Text = ""
            Ctrl_住所(イ).Text = ""
            Ctrl_距離(イ).Text = ""
            Ctrl_特別地域(イ).Checked = False
        Next

        連続発行FLG.Checked = False

        '   ***** [強制全身図] *****
        Shape_前右腕.FillStyle = -2
        ' Each of the 14 body-diagram shapes, five front (前) and nine back (後), gets the same
        ' FillStyle and a Navy border and fill, so they all look alike whatever the previous
        ' record showed.
        Shape_前右腕.BorderColor = System.Drawing.Color.Navy
        Shape_前右腕.FillColor = System.Drawing.Color.Navy

        Shape_前右足.FillStyle = -2
        Shape_前右足.BorderColor = System.Drawing.Color.Navy
        Shape_前右足.FillColor = System.Drawing.Color.Navy

        Shape_前体幹.FillStyle = -2
        Shape_前体幹.BorderColor = System.Drawing.Color.Navy
        Shape_前体幹.FillColor = System.Drawing.Color.Navy

        Shape_前左腕.FillStyle = -2
        Shape_前左腕.BorderColor = System.Drawing.Color.Navy
        Shape_前左腕.FillColor = System.Drawing.Color.Navy

        Shape_前左足.FillStyle = -2
        Shape_前左足.BorderColor = System.Drawing.Color.Navy
        Shape_前左足.FillColor = System.Drawing.Color.Navy

        Shape_後左腕.FillStyle = -2
        Shape_後左腕.BorderColor = System.Drawing.Color.Navy
        Shape_後左腕.FillColor = System.Drawing.Color.Navy

        Shape_後左足.FillStyle = -2
        Shape_後左足.BorderColor = System.Drawing.Color.Navy
        Shape_後左足.FillColor = System.Drawing.Color.Navy

        Shape_後左肩.FillStyle = -2
        Shape_後左肩.BorderColor = System.Drawing.Color.Navy
        Shape_後左肩.FillColor = System.Drawing.Color.Navy

        Shape_後首.FillStyle = -2
        Shape_後首.BorderColor = System.Drawing.Color.Navy
        Shape_後首.FillColor = System.Drawing.Color.Navy

        Shape_後体幹.FillStyle = -2
        Shape_後体幹.BorderColor = System.Drawing.Color.Navy
        Shape_後体幹.FillColor = System.Drawing.Color.Navy

        Shape_後腰.FillStyle = -2
        Shape_後腰.BorderColor = System.Drawing.Color.Navy
        Shape_後腰.FillColor = System.Drawing.Color.Navy

        Shape_後右肩.FillStyle = -2
        Shape_後右肩.BorderColor = System.Drawing.Color.Navy
        Shape_後右肩.FillColor = System.Drawing.Color.Navy

        Shape_後右腕.FillStyle = -2
        Shape_後右腕.BorderColor = System.Drawing.Color.Navy
        Shape_後右腕.FillColor = System.Drawing.Color.Navy

        Shape_後右足.FillStyle = -2
        Shape_後右足.BorderColor = System.Drawing.Color.Navy
        Shape_後右足.FillColor = System.Drawing.Color.Navy


        ' ***** [傷病] *****
        Panel右.Refresh()
        ' The group is disabled while its boxes are unchecked and enabled again once the loop
        ' ends.
        GroupBox_人体図.Enabled = False
        ' Every direct child of GroupBox_人体図 must be a CheckBox, because the loop variable is
        ' typed CheckBox and each control is cast to it before the TypeOf test runs.
        For Each 制御 As CheckBox In GroupBox_人体図.Controls
            If TypeOf 制御 Is CheckBox Then
                制御.Checked = False
            End If
        Next

        GroupBox_人体図.Enabled = True

        ' Reaches only direct children of F傷病シート, so controls inside Panelマッサージ are cleared by
        ' their own loop below; each ComboBox must have at least one item, or SelectedIndex = 0
        ' throws.
        For Each 制御 As Control In F傷病シート.Controls
            If TypeOf 制御 Is TextBox Then
                制御.Text = ""
            ElseIf TypeOf 制御 Is ComboBox Then
                DirectCast(制御, ComboBox).SelectedIndex = 0
            End If
        Next
        With F傷病シート
            .傷病名.Text = ""
            .Chk_同意期間指定.Checked = False
            ' Must come after the generic loop, which has just set this combo to index 0; here it
            ' is set to index 2.
            .発病年号.SelectedIndex = 2

            For Each 制御 As Control In .Panelマッサージ.Controls
                If TypeOf 制御 Is TextBox Then
                    制御.Text = ""
                ElseIf TypeOf 制御 Is ComboBox Then
                    DirectCast(制御, ComboBox).SelectedIndex = 0
                End If
            Next

            .状態_chk_筋麻痺.Checked = False
            .状態_chk_関節拘縮.Checked = False
            .状態_痛みの強さ.SelectedIndex = 0
            .状態_Opt_評価無し.Checked = True
            ' The list is rebuilt from M_傷病 in 傷病ID order, so each item's position follows the
            ' table's ID order.
            .傷病名.Items.Clear()

            Cmd.CommandText = "SELECT * FROM [M_傷病] ORDER BY 傷病ID"

            Rdr = Cmd.ExecuteReader

            Do While Rdr.Read
                .傷病名.Items.Add(Rdr("傷病名").ToString)
            Loop

            ' The reader has to be closed before Cmd runs another command on this connection, as
            ' the delete and new-ID queries do.
            Rdr.Close()
        End With

        ' ***** [保険証] *****
        For Each 制御 As Control In Module_患者シート共有.F保険証シート.Controls
            If TypeOf 制御 Is TextBox Then
                制御.Text = ""
            End If
        Next
        With F保険証シート
            .福祉番号.Text = ""
            .市町村名.Text = ""
            .受給者番号.Text = ""
            .Opt_男性.Checked = True
            .記号.Text = ""
            .年号.SelectedIndex = -1 ' AlwaysはダメDropDownに変更するため
            .年号.SelectedIndex = -1 ' AlwaysはダメDropDownに変更するため
            .資格年号.SelectedIndex = 0
        End With

        ' ***** [報告書] *****
        For Each 制御 As Control In Module_患者シート共有.F報告書シート.Controls
            If TypeOf 制御 Is TextBox Then
                制御.Text = ""
            ElseIf TypeOf 制御 Is ComboBox Then
                DirectCast(制御, ComboBox).SelectedIndex = 0
            End If
        Next

        With F報告書シート
            .交付年.Text = ""
            .交付月.Text = ""
            .交付日.Text = ""
            .chk_交付.Checked = False
        End With

        ' ***** [施術] *****
        With F施術シート
            ' The flag holds "1" while the treatment sheet is being reset and goes back to "0" at
            ' the end; Btn_保存_Click also sets it to "0" after 施術シート設定.
            .画面制御FLG.Text = "1"
            Dim 記録幅 As Integer = .KH施術.Width

            ' The bound comes from Ctrl_日, so every other per-day control array used here must be
            ' at least as long.
            For イ As Integer = 0 To .Ctrl_日.Length - 1
                .Ctrl_施術A(イ).Checked = False
                .Ctrl_施術B(イ).Checked = False
                .Ctrl_施術C(イ).Checked = False
                .Ctrl_訪問(イ).Checked = False

                .Ctrl_施術A(イ).Text = ""
                .Ctrl_施術B(イ).Text = ""
                .Ctrl_施術C(イ).Text = ""
                .Ctrl_訪問(イ).Text = "訪問"
                .Ctrl_施術FLG(イ).Text = "0"

                .Ctrl_施術A(イ).Visible = False
                .Ctrl_施術B(イ).Visible = False
                .Ctrl_施術C(イ).Visible = False
                .Ctrl_訪問(イ).Visible = False

                .Ctrl_前患家名(イ).SelectedIndex = -1 ' AlwaysはダメDropDownに変更するため
                .Ctrl_前患家名(イ).Items.Clear()
                .Ctrl_前患家名(イ).Visible = False
                .Ctrl_施術者番号(イ).Text = ""
                .Ctrl_施術者番号(イ).Visible = False

                .Ctrl_施術A(イ).Font = New System.Drawing.Font(.KH施術.Font.Name, 12!, System.Drawing.FontStyle.Regular)
                .Ctrl_施術B(イ).Font = New System.Drawing.Font(.KH施術.Font.Name, 12!, System.Drawing.FontStyle.Regular)
                .Ctrl_施術C(イ).Font = New System.Drawing.Font(.KH施術.Font.Name, 12!, System.Drawing.FontStyle.Regular)
                .Ctrl_訪問(イ).Font = New System.Drawing.Font(.KH施術.Font.Name, 11!, System.Drawing.FontStyle.Regular)

                .Ctrl_施術A(イ).BackColor = System.Drawing.SystemColors.Control
                .Ctrl_施術B(イ).BackColor = System.Drawing.SystemColors.Control
                .Ctrl_施術C(イ).BackColor = System.Drawing.SystemColors.Control
                .Ctrl_訪問(イ).BackColor = System.Drawing.SystemColors.Control
                .Ctrl_日(イ).BackColor = System.Drawing.SystemColors.Window

                ' A always takes the width of KH施術; B is moved only when its width differs, and it
                ' then starts one pixel inside A's right edge, e.g. A at X=100 with width 40 puts
                ' B.Left at 139.
                .Ctrl_施術A(イ).Width = 記録幅

                If .Ctrl_施術B(イ).Width <> 記録幅 Then
                    .Ctrl_施術B(イ).Width = 記録幅
                    .Ctrl_施術B(イ).Left = .Ctrl_施術A(イ).Location.X + 記録幅 - 1
                End If
            Next

            ' Rows are cleared only when the grid holds any.
            If .DataGridView.RowCount <> 0 Then
                .DataGridView.Rows.Clear()
            End If

            .転帰.SelectedIndex = 0
            .集計月度.SelectedIndex = 0
            .Chk_返戻会.Checked = False
            .Chk_返戻保.Checked = False
            .Chk_初検料.Checked = False
            .Chk_施術終了.Checked = False
            ' The submission count starts again at "1", and the day counters start at "0".
            .提出回数.Text = "1"
            .経過所見.Text = ""
            .lbl_施術日数.Text = "0"
            .lbl_往療日数.Text = "0"
            .画面制御FLG.Text = "0"

            ' ------- 経過所見TextBox位置・文字サイズセット ------------
            .経過所見.Top = .lbl_経過所見.Top
            .経過所見.Height = .lbl_経過所見.Height
            .経過所見.Font = New System.Drawing.Font(.経過所見.Font.Name, .lbl_患者名.Font.Size, System.Drawing.FontStyle.Regular)

        End With

        ' ***** [領収書] *****
        K領収書年号 = ""
        ' The receipt and consent values are held outside any control, so they are emptied here as
        ' well.
        K領収書年 = ""
        K領収書月 = ""
        K領収書日 = ""
        K領収書その他 = ""
        K領収書その他名称 = ""
        K申請者名印字FLG = 0

        ' ***** [同意書] *****
        K発病年号 = ""
        K発病年 = ""
        K発病月 = ""
        K発病日 = ""
        K加療期間許可FLG = 0

    End Sub

    Private Sub Btn_ESC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Btn_ESC.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reuses the F1 branch of 患者ID_KeyDown by passing it a made-up key event, so changing that
    ''' key's handling also changes this button.
    ''' </summary>
    Private Sub Btn_検索_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_検索.Click
        Call 患者ID_KeyDown(患者ID, New System.Windows.Forms.KeyEventArgs(Keys.F1))
    End Sub

    ''' <summary>
    ''' Asks for confirmation first, then requires a non-blank 患者名 (a loaded record), but the rows
    ''' deleted are chosen by the 患者ID text.
    ''' </summary>
    Private Sub Btn_削除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_削除.Click

        If MessageBox.Show("データ削除しますが、よろしいですか？" & vbNewLine & vbNewLine & _
                           "患者名：" & 患者名.Text _
                           , "削除", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

        If String.IsNullOrEmpty(患者名.Text.Trim) Then
            MessageBox.Show("削除する[患者ID]を選択してください。", "削除", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ' ***** [データ削除] ********
            Dim 削除ID As String = 患者ID.Text.Replace("'", "''")
            Try

                ' All six deletes share one transaction through Cmd.Transaction, so they are
                ' committed together or rolled back together in the Catch block.
                OLETxn = Cnn.BeginTransaction
                Cmd.Transaction = OLETxn

                Cmd.CommandText = "DELETE FROM [E_患者シート] WHERE (患者ID='" & 削除ID & "')"
                Cmd.ExecuteNonQuery()

                Cmd.CommandText = "DELETE FROM [E_患者シート（人体図）] WHERE (患者ID='" & 削除ID & "')"
                Cmd.ExecuteNonQuery()

                Cmd.CommandText = "DELETE FROM [E_患者シート（往療）] WHERE (患者ID='" & 削除ID & "')"
                Cmd.ExecuteNonQuery()

                Cmd.CommandText = "DELETE FROM [E_患者シート（傷病）] WHERE (患者ID='" & 削除ID & "')"
                Cmd.ExecuteNonQuery()

                Cmd.CommandText = "DELETE FROM [E_患者シート（保険証）] WHERE (患者ID='" & 削除ID & "')"
                Cmd.ExecuteNonQuery()

                Cmd.CommandText = "DELETE FROM [E_患者シート（施術）] WHERE (患者ID='" & 削除ID & "')"
                Cmd.ExecuteNonQuery()

                OLETxn.Commit()

            Catch ex As Exception

                ' On failure the screen is left as it was and no clearing happens.
                If Not OLETxn Is Nothing Then
                    OLETxn.Rollback()
                End If
                MessageBox.Show("エラーが発生しました。保存処理を中断します。" & vbNewLine & ex.Message, "保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Err.Clear()
                Exit Sub

            End Try

            ' ***** [画面クリア] *****
            Call 画面クリア()

            患者ID.Text = ""
            患者ID.Enabled = False
            ' After a delete the ID controls are locked, and the user goes back to choosing a
            ' mode.
            lbl_患者ID.Enabled = False
            Btn_検索.Enabled = False
            Btn_削除.Enabled = False
            処理区分.Enabled = True
            処理区分.Focus()

        End If

    End Sub

    Private Sub Btn_保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_保存.Click

        If MessageBox.Show("データ保存しますが、よろしいですか？", "保存", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

        ' The order matters: the visit check comes first, then 施術シート設定 while the data is still
        ' loaded, then the flag reset, the save check and the save itself; the first False stops
        ' the chain.
        If Not 往療内容エラーチェック() Then Exit Sub
        If Not 施術シート設定() Then Exit Sub '　********** データ保存前に[施術シート]月度更新表示--->データ取得されている状態で行う

        F施術シート.画面制御FLG.Text = "0" '　施術SQL変更済み

        If Not データ保存エラーチェック() Then Exit Sub
        If Not データ保存() Then Exit Sub

        ' Reached only when データ保存 returned True, so clearing never discards unsaved data.
        Call 画面クリア()
        Panel左.Enabled = False
        Panel右.Enabled = False

        連続発行FLG.Enabled = False
        Btn_保存.Enabled = False

        ' Mode 1 returns to mode selection with an empty ID, and mode 2 returns to ID entry; other
        ' modes get no control changes here.
        Select Case Mid(処理区分.SelectedItem, 1, 1)

            Case "1" ' ***** [新規] ****
                患者ID.Text = ""
                処理区分.Enabled = True
                処理区分.Focus()

            Case "2" ' ***** [変更] ****

                患者ID.Enabled = True
                lbl_患者ID.Enabled = True
                Btn_検索.Enabled = True
                患者ID.Focus()

        End Select

    End Sub

    Private Sub 処理区分_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 処理区分.KeyDown

        ' Only the Enter key is handled.
        Select Case e.KeyCode

            Case Keys.Enter
                ' Rockey_READ runs for every mode except 9, and a result of -999 stops all further
                ' handling.
                If Mid(処理区分.SelectedItem, 1, 1) <> "9" Then
                    If Rockey_READ() = -999 Then Exit Sub
                End If

                ' ***** [処理区分]選択による分岐 ***********************************************************
                Select Case Mid(処理区分.SelectedItem, 1, 1)

                    Case "1" '********** [新規] **********************************************************
                        ' ***** [患者ID] *****
                        Cmd.CommandText = "SELECT MAX(患者ID) AS ID FROM [E_患者シート]"
                        ' This local variable hides the 患者ID control, which is why the control is
                        ' reached through Me below.
                        Dim 患者ID As String = Convert.ToString(Cmd.ExecuteScalar)

                        ' An empty table makes MAX return DBNull, and Convert.ToString turns that
                        ' into "", so the first ID is "0001".
                        If 患者ID = "" Then
                            Me.患者ID.Text = "0001"
                        Else
                            ' The new ID is the highest ID plus one, padded to at least four
                            ' digits, e.g. "0041" becomes "0042"; a non-numeric maximum makes
                            ' Integer.Parse throw.
                            Me.患者ID.Text = String.Format("{0:D4}", Integer.Parse(患者ID) + 1)
                        End If

                        ' ***** [患者情報] *****
                        Me.続柄.SelectedIndex = 0
                        ' ***** [保険情報] *****
                        Me.保険種別.SelectedIndex = 0
                        Me.まる福.SelectedIndex = 0

                        ' New records start with 連続発行FLG checked.
                        Me.連続発行FLG.Checked = True

                        ' ***** [傷病]--->[行動] ***********************
                        F傷病シート.業務上その他.Text = "不詳" ' ***** [症状詳記 - 一部] *****
                        F傷病シート.発病の原因.Text = "不詳" ' ***** [症状詳記 - 一部] *****

                        ' ***** [号令] *****
                        処理区分.Enabled = False
                        lbl_患者ID.Enabled = True

                        Panel左.Enabled = True
                        Panel右.Enabled = True

                        連続発行FLG.Enabled = True
                        Btn_保存.Enabled = True

                        患者名.Focus()

                    ' These modes need an existing record, so only the ID entry and search are
                    ' unlocked.
                    Case "2", "3", "4" '********** [変更][修正の追加][再発行/該当なし] ****************
                        Btn_検索.Enabled = True
                        処理区分.Enabled = False
                        患者ID.Enabled = True
                        lbl_患者ID.Enabled = True

                        患者ID.Focus()

                    ' Closes the form without calling Rockey_READ.
                    Case "9" '********** [終了] **********************************************************
                        Me.Close()

                    ' Any other first character leaves all controls as they were and shows an
                    ' error.
                    Case Else
                        MessageBox.Show("[処理区分]を確認してください。", "処理区分　不正", MessageBoxButtons.OK, MessageBoxIcon.Error)

                End Select

        End Select

    End Sub

End Class '　**************************  End of Form  解除しないこと  *************************
