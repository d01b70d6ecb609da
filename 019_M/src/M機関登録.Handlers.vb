' Runs the keyboard, button and close events of a data-entry form for 機関 records, and resets its
' input controls. The first character of the 処理区分 item ("1" new registration, "3" delete, anything
' else edit) decides whether delete is allowed and where focus and enablement go after saving,
' deleting or pressing Escape. Saving checks the header fields and a nine-row practitioner table,
' then, in one transaction on the shared Cnn through Cmd, deletes any rows for the 機関ID and
' inserts fresh ones into [M_機関] and [M_機関（従事施術者）]. Deleting removes the rows from both tables the
' same way, and both paths finish through 画面クリア. The form-level command and connection fields are
' released when the form closes.
Partial Public Class M機関登録
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keys are handled only while the input Panel is enabled. Enter moves through the inputs, F12
    ''' saves, and Escape backs out of the current record.
    ''' </summary>
    Private Sub M機関登録_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If Me.Panel.Enabled = True Then
            ' The arguments move forward through tab-stop controls, including nested ones, and
            ' wrap from the last control to the first.
            If e.KeyCode = Keys.Enter Then
                'キー入力が、ビープ音のもととなるのを防ぐ
                e.Handled = True
                '次のコントロールへフォーカス設定
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                Exit Sub

            ElseIf e.KeyCode = Keys.F12 Then
                ' Going through the button runs the same confirmation and validation as a mouse
                ' click.
                Me.Btn_F12.PerformClick()
                Exit Sub

            ElseIf e.KeyCode = Keys.Escape Then
                ' Escape takes two steps. From any other control it only returns focus to 機関コード,
                ' and a second Escape there throws away the entry.
                If Me.ActiveControl Is Me.機関コード Then
                    '画面クリア
                    Me.画面クリア()
                    Me.Panel.Enabled = False
                    Me.Btn_F12.Enabled = False

                    ' Mid takes the first character of the item, so an item such as "1:新規登録" gives
                    ' "1".
                    Select Case Mid(Me.処理区分.SelectedItem, 1, 1)
                        Case "1"    '1:新規登録
                            ' New registration clears the ID and sends the user back to choosing a
                            ' process type.
                            Me.機関ID.Text = ""
                            Me.処理区分.Enabled = True
                            Me.lbl_処理区分.Enabled = True
                            Me.処理区分.Focus()

                        Case Else   '2:修正・3:削除
                            ' Edit and delete keep the process type and re-enable the ID and its
                            ' search button, so the next ID can be looked up.
                            Me.Btn_検索.Enabled = True
                            Me.機関ID.Enabled = True
                            Me.lbl_機関ID.Enabled = True
                            Me.機関ID.Focus()

                    End Select

                Else
                    Me.機関コード.Focus()

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Works with the KeyDown Enter handling by also swallowing the carriage-return character,
    ''' which would otherwise beep.
    ''' </summary>
    Private Sub M機関登録_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        'キーが押されたときにビープ音が鳴るのを止める
        If e.KeyChar = Chr(13) Then e.Handled = True

    End Sub

    ''' <summary>
    ''' Releases both command/connection pairs (Cmd/Cnn and CmdZ/CnnZ), each only if it was created,
    ''' and closes the F施術者シート form if it exists.
    ''' </summary>
    Private Sub M機関登録_FormClosed(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'ｺﾏﾝﾄﾞオブジェクトの解放
        If Cmd IsNot Nothing Then Cmd.Dispose()

        'データベース クローズ・オブジェクトの解放
        If Cnn IsNot Nothing Then
            ' Close comes before Dispose so the connection is shut explicitly before its object is
            ' released.
            Cnn.Close()
            Cnn.Dispose()
        End If
        'ｺﾏﾝﾄﾞオブジェクトの解放
        If CmdZ IsNot Nothing Then CmdZ.Dispose()

        'データベース クローズ・オブジェクトの解放
        If CnnZ IsNot Nothing Then
            CnnZ.Close()
            CnnZ.Dispose()
        End If

        If F施術者シート IsNot Nothing Then
            F施術者シート.Close()
        End If

        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Closing the form raises FormClosed, which does the cleanup.
    ''' </summary>
    Private Sub Btn_Esc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Btn_ESC.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' The search button has no lookup logic of its own. It calls 機関ID_KeyDown with a made-up F1
    ''' key event.
    ''' </summary>
    Private Sub Btn_検索_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Btn_検索.Click

        機関ID_KeyDown(Me.機関ID, New System.Windows.Forms.KeyEventArgs(Keys.F1))

    End Sub

    ''' <summary>
    ''' Deletes only while an ID can be entered and the mode starts with "3". The confirmation
    ''' defaults to No (Button2), so pressing Enter there cancels.
    ''' </summary>
    Private Sub Btn_F11_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Btn_F11.Click
        '機関データ 削除
        If Me.機関ID.Enabled = False Then Exit Sub

        '削除処理の確認
        Select Case Mid(Me.処理区分.SelectedItem, 1, 1)
            Case "3"    '3：削除
                Dim R As System.Windows.Forms.DialogResult
                R = MessageBox.Show("データ削除しますが、よろしいですか？", "削除", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If R = System.Windows.Forms.DialogResult.No Then Exit Sub

            Case Else
                Exit Sub

        End Select

        'キーに対する項目チェック
        If String.IsNullOrEmpty(Me.施術者名.Text.Trim()) = True Then
            ' A blank 施術者名 is taken to mean no record has been loaded for the ID, so the message
            ' points the user at 機関ID.
            MessageBox.Show("[機関ID]を確認してください。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Me.StatusBarLabel.Text = "機関データ 削除中..."
        ' DoEvents lets the status label repaint before the blocking database work starts.
        System.Windows.Forms.Application.DoEvents()

        '削除処理 実行
        Try
            'ＳＱＬステートメントの作成
            'トランザクションの開始
            OLETxn = Cnn.BeginTransaction

            'コマンドオブジェクトにトランザクションを設定
            Cmd.Transaction = OLETxn

            ' The ID is parsed with Int32.Parse and added into the SQL text. Text that is not a
            ' number throws inside the Try, which leads to the rollback and the error message.
            Cmd.CommandText = "DELETE FROM [M_機関] WHERE 機関ID=" & Int32.Parse(Me.機関ID.Text)
            Cmd.ExecuteNonQuery()

            ' Both tables are cleared under the same transaction, so the master row and its
            ' practitioner rows are removed together or not at all.
            Cmd.CommandText = "DELETE FROM [M_機関（従事施術者）] WHERE 機関ID=" & Int32.Parse(Me.機関ID.Text)
            Cmd.ExecuteNonQuery()

            ' トランザクションをコミット
            OLETxn.Commit()

        Catch ex As Exception
            'トランザクションが失敗した場合、ロールバックを実行
            If OLETxn IsNot Nothing Then
                ' Rollback runs only when a transaction object exists.
                OLETxn.Rollback()
            End If
            Me.StatusBarLabel.Text = ""

            MessageBox.Show("エラーが発生しました。削除処理を中断します。" & vbCrLf & ex.Message, "削除エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Exits without clearing the screen, so the user can see the data and try again.
            Err.Clear()
            Exit Sub

        End Try

        Me.StatusBarLabel.Text = ""

        '画面クリア
        画面クリア()

        ' After a delete the ID is cleared and locked, and control returns to choosing a process
        ' type.
        Me.Panel.Enabled = False
        Me.機関ID.Text = ""
        Me.機関ID.Enabled = False
        Me.lbl_機関ID.Enabled = False
        Me.Btn_検索.Enabled = False

        Me.処理区分.Enabled = True
        Me.lbl_処理区分.Enabled = True
        Me.処理区分.Focus()

    End Sub

    ''' <summary>
    ''' Validation stops at the first failure, shows one message, moves focus to the field at fault
    ''' and clears the status label.
    ''' </summary>
    Private Sub Btn_F12_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Btn_F12.Click
        '機関データ 保存
        Dim R As System.Windows.Forms.DialogResult
        R = MessageBox.Show("データ保存しますが、よろしいですか？", "保存", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If R = System.Windows.Forms.DialogResult.No Then Exit Sub

        '入力チェック
        Me.StatusBarLabel.Text = "入力エラーチェック中..."

        If String.IsNullOrEmpty(Me.施術者名.Text) = True Then
            Ret = MessageBox.Show("[施術者名]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.施術者名.Focus()

            Me.StatusBarLabel.Text = ""
            Exit Sub

        ElseIf Mid(Me.県外番号1.Text, 1, 2) = Z県番号 Then
            MessageBox.Show("[県外]を指定してください。（自県は指定できません）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.県外番号1.Focus()

            Me.StatusBarLabel.Text = ""
            Exit Sub

        ElseIf Mid(Me.県外番号2.Text, 1, 2) = Z県番号 Then
            MessageBox.Show("[県外]を指定してください。（自県は指定できません）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.県外番号2.Focus()

            Me.StatusBarLabel.Text = ""
            Exit Sub

        ElseIf Me.県外番号1.SelectedIndex = -1 AndAlso _
                (String.IsNullOrEmpty(Me.県外機関コード1.Text) = False OrElse String.IsNullOrEmpty(Me.県外表別1.Text) = False) Then
            ' A 県外 code or table type was typed while no prefecture is selected (SelectedIndex
            ' -1).
            MessageBox.Show("[県外]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.県外番号1.Focus()

            Me.StatusBarLabel.Text = ""
            Exit Sub

        ElseIf Me.県外番号2.SelectedIndex = -1 AndAlso _
                (String.IsNullOrEmpty(Me.県外機関コード2.Text) = False OrElse String.IsNullOrEmpty(Me.県外表別2.Text) = False) Then
            MessageBox.Show("[県外]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.県外番号2.Focus()

            Me.StatusBarLabel.Text = ""
            Exit Sub

        ElseIf Me.Chk_委任人.Checked = False Then
            If String.IsNullOrEmpty(Me.委任人名.Text) = True Then
                MessageBox.Show("[委任人名]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.委任人名.Focus()

                Me.StatusBarLabel.Text = ""
                Exit Sub

            ElseIf String.IsNullOrEmpty(Me.委任人_住所.Text) = True Then
                MessageBox.Show("[委任人 住所]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.委任人_住所.Focus()

                Me.StatusBarLabel.Text = ""
                Exit Sub

            End If

        End If

        '従事する施術者テーブルの入力チェック
        For i As Integer = 0 To 8
            '入力がない行は次の行へ
            If String.IsNullOrEmpty(Ctrl_施術者名(i).Text.Trim) = True AndAlso _
                String.IsNullOrEmpty(Ctrl_略称(i).Text.Trim) = True Then GoTo Continue_For

            ' Each of the nine rows (index 0 to 8) must be fully blank or have both a name and an
            ' abbreviation. A half-filled row clicks Btn_従事施術者 so the user can correct it, and the
            ' message gives a 1-based row number.
            If String.IsNullOrEmpty(Ctrl_施術者名(i).Text.Trim) = True Then
                MessageBox.Show("従事する施術者" & vbCrLf & _
                                "[施術者名]を確認してください。" & _
                                "（" & (i + 1).ToString & "行目）", _
                                "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Btn_従事施術者.PerformClick()

                Me.StatusBarLabel.Text = ""
                Exit Sub

            ElseIf String.IsNullOrEmpty(Ctrl_略称(i).Text.Trim) = True Then
                MessageBox.Show("従事する施術者" & vbCrLf & _
                                "[略称]を確認してください。" & _
                                "（" & (i + 1).ToString & "行目）", _
                                "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Btn_従事施術者.PerformClick()

                Me.StatusBarLabel.Text = ""
                Exit Sub

            End If

' This label works as a continue, skipping fully blank rows.
Continue_For:
        Next i

        Me.StatusBarLabel.Text = "機関データ 保存中..."
        System.Windows.Forms.Application.DoEvents()

        '保存処理 実行
        Try
            'ＳＱＬステートメントの作成
            'トランザクションの開始
            OLETxn = Cnn.BeginTransaction

            'コマンドオブジェクトにトランザクションを設定
            Cmd.Transaction = OLETxn

            ' Saving is done as delete-then-insert for every mode. For a new ID the deletes match
            ' nothing, and for an edit they remove the old rows. Because everything shares one
            ' transaction, a failed insert rolls back to the old rows.
            Cmd.CommandText = "DELETE FROM [M_機関] WHERE 機関ID=" & Int32.Parse(Me.機関ID.Text)
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "DELETE FROM [M_機関（従事施術者）] WHERE 機関ID=" & Int32.Parse(Me.機関ID.Text)
            Cmd.ExecuteNonQuery()

            ' The INSERT has no column list, so its values must follow the table's column order.
            ' Combo indexes are stored as 1-based codes: index 0 becomes 1, and a branch type with
            ' nothing selected (-1) becomes 0. A checked Chk_委任人 stores 1, and a checked
            ' Opt_保健所登録区分1 stores 0 (otherwise 1).
            Cmd.CommandText = "INSERT INTO [M_機関] VALUES(" & Int32.Parse(Me.機関ID.Text.Trim) & ",@機関コード,'','',@施術所名,@施術所カナ,@施術者名,@施術者カナ," & _
                                "@郵便番号,@所在地,'',@電話番号,0," & _
                                CStr(Me.預金種別.SelectedIndex + 1) & ",@金融機関CD,@金融機関名," & (Me.金融機関種別.SelectedIndex + 1) & ",@支店CD,@支店名," & _
                                IIf(Me.支店種別.SelectedIndex = -1, 0, (Me.支店種別.SelectedIndex + 1)) & "," & _
                                "@口座番号,@口座名義人,@口座名義人カナ," & IIf(Me.Chk_委任人.Checked = True, 1, 0) & "," & _
                                "@委任人名,@委任人郵便番号,@委任人住所," & _
                                "@代理人名,'',@代理人_郵便番号,@代理人_住所,''," & (Me.代理人_預金種別.SelectedIndex + 1) & "," & _
                                "@代理人_金融機関CD,@代理人_金融機関名," & (Me.代理人_金融機関種別.SelectedIndex + 1) & "," & _
                                "@代理人_支店CD,@代理人_支店名," & _
                                IIf(Me.代理人_支店種別.SelectedIndex = -1, 0, (Me.代理人_支店種別.SelectedIndex + 1)) & "," & _
                                "@代理人_口座番号,@代理人_口座名義人,@代理人_口座名義人カナ," & _
                                "@施術者番号,@県外番号1,@県外機関CD1," & _
                                "@県外番号2,@県外機関CD2," & _
                                "@県外表別1,@県外表別2," & _
                                IIf(Me.Opt_保健所登録区分1.Checked = True, 0, 1) & _
                                ",'',@FAX番号,@会員番号,'','')"

            ' OleDb binds parameters by the order they are added, not by name, so these Add calls
            ' must follow the order of the placeholders in the SQL above.
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@機関コード", OleDb.OleDbType.VarChar).Value() = Me.機関コード.Text.Trim
            Cmd.Parameters.Add("@施術所名", OleDb.OleDbType.VarChar).Value() = Me.施術所名.Text.Trim
            Cmd.Parameters.Add("@施術所カナ", OleDb.OleDbType.VarChar).Value() = Me.施術所カナ.Text.Trim
            Cmd.Parameters.Add("@施術者名", OleDb.OleDbType.VarChar).Value() = Me.施術者名.Text.Trim
            Cmd.Parameters.Add("@施術者カナ", OleDb.OleDbType.VarChar).Value() = Me.施術者カナ.Text.Trim
            Cmd.Parameters.Add("@郵便番号", OleDb.OleDbType.VarChar).Value() = Me.郵便番号.Text.Trim
            Cmd.Parameters.Add("@所在地", OleDb.OleDbType.VarChar).Value() = Me.所在地.Text.Trim
            Cmd.Parameters.Add("@電話番号", OleDb.OleDbType.VarChar).Value() = Me.電話番号.Text.Trim
            Cmd.Parameters.Add("@金融機関CD", OleDb.OleDbType.VarChar).Value() = Me.金融機関CD.Text.Trim
            Cmd.Parameters.Add("@金融機関名", OleDb.OleDbType.VarChar).Value() = Me.金融機関名.Text.Trim
            Cmd.Parameters.Add("@支店CD", OleDb.OleDbType.VarChar).Value() = Me.支店CD.Text.Trim
            Cmd.Parameters.Add("@支店名", OleDb.OleDbType.VarChar).Value() = Me.支店名.Text.Trim
            Cmd.Parameters.Add("@口座番号", OleDb.OleDbType.VarChar).Value() = Me.口座番号.Text.Trim
            Cmd.Parameters.Add("@口座名義人", OleDb.OleDbType.VarChar).Value() = Me.口座名義人.Text.Trim
            Cmd.Parameters.Add("@口座名義人カナ", OleDb.OleDbType.VarChar).Value() = Me.口座名義人カナ.Text.Trim
            ' When Chk_委任人 is checked, the delegate name, postal code and address are stored blank
            ' whatever the text boxes hold.
            Cmd.Parameters.Add("@委任人名", OleDb.OleDbType.VarChar).Value() = IIf(Me.Chk_委任人.Checked = True, "", Me.委任人名.Text.Trim)
            Cmd.Parameters.Add("@委任人郵便番号", OleDb.OleDbType.VarChar).Value() = IIf(Me.Chk_委任人.Checked = True, "", Me.委任人_郵便番号.Text.Trim)
            Cmd.Parameters.Add("@委任人住所", OleDb.OleDbType.VarChar).Value() = IIf(Me.Chk_委任人.Checked = True, "", Me.委任人_住所.Text.Trim)
            Cmd.Parameters.Add("@代理人名", OleDb.OleDbType.VarChar).Value() = Me.代理人名.Text.Trim
            Cmd.Parameters.Add("@代理人_郵便番号", OleDb.OleDbType.VarChar).Value() = Me.代理人_郵便番号.Text.Trim
            Cmd.Parameters.Add("@代理人_住所", OleDb.OleDbType.VarChar).Value() = Me.代理人_住所.Text.Trim
            Cmd.Parameters.Add("@代理人_金融機関CD", OleDb.OleDbType.VarChar).Value() = Me.代理人_金融機関CD.Text.Trim
            Cmd.Parameters.Add("@代理人_金融機関名", OleDb.OleDbType.VarChar).Value() = Me.代理人_金融機関名.Text.Trim
            Cmd.Parameters.Add("@代理人_支店CD", OleDb.OleDbType.VarChar).Value() = Me.代理人_支店CD.Text.Trim
            Cmd.Parameters.Add("@代理人_支店名", OleDb.OleDbType.VarChar).Value() = Me.代理人_支店名.Text.Trim
            Cmd.Parameters.Add("@代理人_口座番号", OleDb.OleDbType.VarChar).Value() = Me.代理人_口座番号.Text.Trim
            Cmd.Parameters.Add("@代理人_口座名義人", OleDb.OleDbType.VarChar).Value() = Me.代理人_口座名義人.Text.Trim
            Cmd.Parameters.Add("@代理人_口座名義人カナ", OleDb.OleDbType.VarChar).Value() = Me.代理人_口座名義人カナ.Text.Trim
            Cmd.Parameters.Add("@施術者番号", OleDb.OleDbType.VarChar).Value() = Me.施術者番号.Text.Trim
            ' With no prefecture selected, "00" is stored. Otherwise the first two characters of
            ' the combo text are stored.
            Cmd.Parameters.Add("@県外番号1", OleDb.OleDbType.VarChar).Value() = IIf(Me.県外番号1.SelectedIndex = -1, "00", Mid(Me.県外番号1.Text, 1, 2))
            Cmd.Parameters.Add("@県外機関CD1", OleDb.OleDbType.VarChar).Value() = Me.県外機関コード1.Text.Trim
            Cmd.Parameters.Add("@県外番号2", OleDb.OleDbType.VarChar).Value() = IIf(Me.県外番号2.SelectedIndex = -1, "00", Mid(Me.県外番号2.Text, 1, 2))
            Cmd.Parameters.Add("@県外機関CD2", OleDb.OleDbType.VarChar).Value() = Me.県外機関コード2.Text.Trim
            Cmd.Parameters.Add("@県外表別1", OleDb.OleDbType.VarChar).Value() = Me.県外表別1.Text.Trim
            Cmd.Parameters.Add("@県外表別2", OleDb.OleDbType.VarChar).Value() = Me.県外表別2.Text.Trim
            Cmd.Parameters.Add("@FAX番号", OleDb.OleDbType.VarChar).Value() = Me.FAX番号.Text.Trim
            Cmd.Parameters.Add("@会員番号", OleDb.OleDbType.VarChar).Value() = Me.会員番号.Text.Trim
            Cmd.ExecuteNonQuery()

            ' The parameters are bound by position, so the second one, added as "@施術所名", fills the
            ' @施術者名 slot.
            Cmd.CommandText = "INSERT INTO [M_機関（従事施術者）] VALUES(" & Int32.Parse(Me.機関ID.Text.Trim) & ",@No,@施術者名,@略称)"
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@No", OleDb.OleDbType.SmallInt)
            Cmd.Parameters.Add("@施術所名", OleDb.OleDbType.VarChar)
            Cmd.Parameters.Add("@略称", OleDb.OleDbType.VarChar)
            For i As Integer = 0 To 8
                ' Only rows with a name are inserted, and @No is the 1-based row position. With
                ' rows 1 and 3 filled, for example, the stored numbers are 1 and 3, leaving a gap.
                If String.IsNullOrEmpty(Ctrl_施術者名(i).Text.Trim) = False Then
                    Cmd.Parameters("@No").Value() = i + 1
                    Cmd.Parameters("@施術所名").Value() = Ctrl_施術者名(i).Text.Trim
                    Cmd.Parameters("@略称").Value() = Ctrl_略称(i).Text.Trim
                    Cmd.ExecuteNonQuery()
                End If
            Next i

            ' トランザクションをコミット
            OLETxn.Commit()

        Catch ex As Exception
            'トランザクションが失敗した場合、ロールバックを実行
            If OLETxn IsNot Nothing Then
                OLETxn.Rollback()
            End If
            Me.StatusBarLabel.Text = ""

            MessageBox.Show("エラーが発生しました。保存処理を中断します。" & vbCrLf & ex.Message, "保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Err.Clear()
            Exit Sub

        End Try

        Me.StatusBarLabel.Text = ""

        '画面クリア
        Me.画面クリア()

        ' After saving, the process-type reset is the same as the Escape path in KeyDown.
        Me.Panel.Enabled = False
        Me.Btn_F12.Enabled = False

        Select Case Mid(Me.処理区分.SelectedItem, 1, 1)
            Case "1"    '1:新規登録
                Me.機関ID.Text = ""
                Me.処理区分.Enabled = True
                Me.lbl_処理区分.Enabled = True
                Me.処理区分.Focus()

            Case Else   '2:修正・3:削除
                Me.Btn_検索.Enabled = True
                Me.機関ID.Enabled = True
                Me.lbl_機関ID.Enabled = True
                Me.機関ID.Focus()

        End Select

    End Sub

    ''' <summary>
    ''' Blanks every input, clears combo selections to -1 and sets the default option and checkbox.
    ''' It disables the checkbox, the table button and the bank and agent panels. It leaves 機関ID,
    ''' Panel and 処理区分 alone, so callers set those themselves.
    ''' </summary>
    Public Sub 画面クリア()

        Me.機関コード.Text = ""
        Me.会員番号.Text = ""
        Me.施術者番号.Text = ""
        Me.施術所名.Text = ""
        Me.施術所カナ.Text = ""
        Me.施術者名.Text = ""
        Me.施術者カナ.Text = ""
        Me.郵便番号.Text = ""
        Me.所在地.Text = ""
        Me.電話番号.Text = ""
        Me.FAX番号.Text = ""
        Me.Opt_保健所登録区分1.Checked = True
        ' With the checkbox on by default, delegate details are not required and are saved blank
        ' until the user unchecks it.
        Me.Chk_委任人.Checked = True
        Me.委任人名.Text = ""
        Me.委任人_郵便番号.Text = ""
        Me.委任人_住所.Text = ""
        Me.県外番号1.SelectedIndex = -1
        Me.県外番号2.SelectedIndex = -1
        Me.県外機関コード1.Text = ""
        Me.県外機関コード2.Text = ""
        Me.県外表別1.Text = ""
        Me.県外表別2.Text = ""
        Me.預金種別.SelectedIndex = -1
        Me.金融機関名.Text = ""
        Me.支店名.Text = ""
        Me.金融機関種別.SelectedIndex = -1
        Me.支店種別.SelectedIndex = -1
        Me.金融機関CD.Text = ""
        Me.支店CD.Text = ""
        Me.口座番号.Text = ""
        Me.口座名義人.Text = ""
        Me.口座名義人カナ.Text = ""
        Me.代理人名.Text = ""
        Me.代理人_郵便番号.Text = ""
        Me.代理人_住所.Text = ""
        Me.代理人_預金種別.SelectedIndex = -1
        Me.代理人_金融機関名.Text = ""
        Me.代理人_支店名.Text = ""
        Me.代理人_金融機関種別.SelectedIndex = -1
        Me.代理人_支店種別.SelectedIndex = -1
        Me.代理人_金融機関CD.Text = ""
        Me.代理人_支店CD.Text = ""
        Me.代理人_口座番号.Text = ""
        Me.代理人_口座名義人.Text = ""
        Me.代理人_口座名義人カナ.Text = ""

        'チェック・ボタン・パネルを無効化
        Me.Chk_委任人.Enabled = False
        ' Restores the button's default caption, whatever text it was given earlier.
        Me.Btn_従事施術者.Enabled = False
        Me.Panel_金融機関.Enabled = False
        Me.Panel_代理人.Enabled = False

        'ボタンの文字を初期化
        Me.Btn_従事施術者.Text = "従事する施術者"

        '従事する施術者テーブル コントロール値を初期化
        For i As Integer = 0 To 8
            ' Clears the nine practitioner rows, indexes 0 to 8, the same range the save checks
            ' and inserts.
            Ctrl_施術者名(i).Text = ""
            Ctrl_略称(i).Text = ""
        Next i


    End Sub

End Class
