' Drives the patient sheet window. When first shown, it loads the era, relationship, insurance
' type, acupuncture treatment and まる福 master tables into its combo boxes. After that it handles
' keyboard navigation, shortcut keys and closing. The buttons for the injury, insurance card,
' report and treatment sheets each first flush the four visible visit-detail rows into M往療明細データ
' and validate them; they then copy patient ID, name, insurance type and treatment kind onto the
' shared child form, show it and hide this one. Printing may save the patient first, and closing
' disposes the shared commands and connections and closes the child sheets.
Imports System.Data.OleDb

Imports E_患者シート.Module_ALL
Imports E_患者シート.Module_患者シート
Imports E_患者シート.Module_患者シート共有

Partial Public Class 患者シート
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once, on first display. Every master query goes through the shared Cmd and Rdr, and
    ''' each reader is closed before Cmd is given the next query. DoEvents pushes the status text to
    ''' the screen before the queries, because the handler blocks the window until they finish.
    ''' </summary>
    Private Sub 患者シート_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        '各種コンボボックス設定
        ToolStripStatusLabel.Text = " 各種マスタ情報 取得中...しばらくお待ち下さい"
        Application.DoEvents()                              'ステータス表示

        '"生年年号" コンボボックスに、使用する値を追加する
        Cmd.CommandText = "SELECT * FROM [M_年号] ORDER BY 年号ｺｰﾄﾞ"
        Rdr = Cmd.ExecuteReader
        While Rdr.Read
            ' Rows are added in the ORDER BY code order, so a list index follows code order.
            ' AcceptChanges afterwards marks the added rows as unchanged.
            cmbDataSet.tbl生年年号.Rows.Add(New Object() {Rdr("年号ｺｰﾄﾞ"), Rdr("年号名").ToString})
        End While
        Rdr.Close()
        cmbDataSet.tbl生年年号.AcceptChanges()

        年号.DataSource = cmbDataSet.tbl生年年号
        年号.DisplayMember = "年号名"
        年号.ValueMember = "年号ｺｰﾄﾞ"
        年号.SelectedValue = -1                            '20210401

        ' 続柄 is filled as plain text items with no code column behind them, so only the displayed
        ' name can be read back.
        Cmd.CommandText = "SELECT * FROM [M_続柄] ORDER BY 続柄ｺｰﾄﾞ"
        Rdr = Cmd.ExecuteReader
        While Rdr.Read
            続柄.Items.Add(Rdr("続柄名").ToString)
        End While
        Rdr.Close()

        '"保険種別" コンボボックスに、使用する値を追加する
        Cmd.CommandText = "SELECT * FROM [M_保険種別] ORDER BY 保険種別ｺｰﾄﾞ"
        Rdr = Cmd.ExecuteReader
        While Rdr.Read
            cmbDataSet.tbl保険種別.Rows.Add(New Object() {Rdr("保険種別ｺｰﾄﾞ"), Rdr("保険種別名").ToString})
        End While
        Rdr.Close()
        ' Index 0 of 保険種別 is the row with the lowest code, and Btn_保険証_Click treats that index as
        ' health insurance.
        cmbDataSet.tbl保険種別.AcceptChanges()

        保険種別.DataSource = cmbDataSet.tbl保険種別
        保険種別.DisplayMember = "保険種別名"
        保険種別.ValueMember = "保険種別ｺｰﾄﾞ"

        '"鍼灸施術" コンボボックスに、使用する値を追加する
        cmbDataSet.tbl鍼灸施術.Rows.Add(New Object() {0, ""})                 '空欄追加
        ' The blank row with code 0 added just above sits at index 0, ahead of every master row,
        ' so the list offers an empty entry.
        Cmd.CommandText = "SELECT * FROM [M_鍼灸施術] ORDER BY 鍼灸施術ｺｰﾄﾞ"
        Rdr = Cmd.ExecuteReader
        While Rdr.Read
            cmbDataSet.tbl鍼灸施術.Rows.Add(New Object() {Rdr("鍼灸施術ｺｰﾄﾞ"), Rdr("鍼灸施術名").ToString})
        End While
        Rdr.Close()
        cmbDataSet.tbl鍼灸施術.AcceptChanges()

        鍼灸施術内容.DataSource = cmbDataSet.tbl鍼灸施術
        鍼灸施術内容.DisplayMember = "鍼灸施術名"
        鍼灸施術内容.ValueMember = "鍼灸施術ｺｰﾄﾞ"
        鍼灸施術内容.SelectedValue = -1

        'まる福処理区分にはじめから表示する内容
        cmbDataSet.tblまる福.Rows.Add(New Object() {0, "なし"})
        '"まる福" コンボボックスに、使用する値を追加する
        Cmd.CommandText = "SELECT * FROM [M_まる福] ORDER BY 種別ｺｰﾄﾞ"
        ' The fixed "なし" row with code 0 stays at index 0, ahead of the master rows. Btn_保険証_Click
        ' relies on this and disables the まる福 group on the insurance card sheet whenever index 0
        ' is selected.
        Rdr = Cmd.ExecuteReader
        While Rdr.Read
            cmbDataSet.tblまる福.Rows.Add(New Object() {Rdr("種別ｺｰﾄﾞ"), Rdr("種別名").ToString})
        End While
        Rdr.Close()
        cmbDataSet.tblまる福.AcceptChanges()

        まる福.DataSource = cmbDataSet.tblまる福
        まる福.DisplayMember = "種別名"
        まる福.ValueMember = "種別ｺｰﾄﾞ"
        まる福.SelectedValue = -1

        処理区分.SelectedIndex = 0        '初期表示
        ' 処理区分 is enabled and focused only at the end, after every list has been filled.
        ToolStripStatusLabel.Text = ""          'ステータスバー　初期化
        処理区分.Enabled = True
        処理区分.Focus()                         '初期のフォーカス
    End Sub

    ''' <summary>
    ''' While the left panel is enabled, Enter moves focus like Tab. F6 to F10 fire the sheet and
    ''' print buttons only with Shift, while F11 and F12 need no modifier. Alt+F4 closes the form,
    ''' and Escape backs out of the current entry.
    ''' </summary>
    Private Sub 患者シート_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        '20210903
        Select Case e.KeyCode

            Case Keys.Enter
                If Panel左.Enabled Then                                    '左・右パネルが使用可能なら
                    ' Controls whose name starts with these nine characters (the 往療ID boxes) get
                    ' Enter untouched: the key is neither suppressed nor used to move focus.
                    If Mid(Me.ActiveControl.Name, 1, 9) = "往療明細_往療ID" Then
                        Exit Sub
                    End If

                    ' Suppressing the key press keeps the Enter character from reaching the
                    ' focused box.
                    e.SuppressKeyPress = True
                    ' Enter in the filled distance box of the bottom visible row scrolls the grid
                    ' down one row instead of leaving the detail area, as long as the scroll bar
                    ' can still move down. For example, with Value 2, rows 0 to 3 are stored into
                    ' entries 2 to 5; if Maximum is above 5, Value becomes 3 and focus goes to the
                    ' bottom row's 往療ID box, which now maps to entry 6.
                    If Me.ActiveControl Is 往療明細_距離3 Then         '最終項目へ移動してEnterキー押下
                        If Not String.IsNullOrEmpty(往療明細_距離3.Text.Trim) Then
                            If VScrollBar.Maximum > VScrollBar.Value + 3 Then  '最後のデータを入力していない場合
                                ' Validation runs first, so a failing field keeps focus and
                                ' nothing is stored or scrolled.
                                If Not ValidateChildren(ValidationConstraints.Enabled Or ValidationConstraints.TabStop) Then Exit Sub

                                For i As Integer = 0 To 3
                                    明細格納(i, i + VScrollBar.Value)           '⇔表示 (往療明細格納)
                                Next
                                VScrollBar.Value += 1
                                往療明細_往療ID3.Focus()
                                Exit Sub
                            End If
                        End If
                    End If

                    ' Moves forward through tab-stop controls only, including nested ones, and
                    ' wraps to the first control after the last.
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)       '次のフォーカスに移動
                End If

            ' Alt+F4 goes through Close, so FormClosing still asks about unsaved data.
            Case Keys.F4
                If e.Alt Then
                    e.SuppressKeyPress = True
                    Me.Close()
                End If

            Case Keys.F6
                If e.Shift Then
                    Btn_傷病.PerformClick()
                End If
            Case Keys.F7
                If e.Shift Then
                    Btn_保険証.PerformClick()
                End If
            Case Keys.F8
                If e.Shift Then
                    Btn_報告書.PerformClick()
                End If
            Case Keys.F9
                If e.Shift Then
                    Btn_施術.PerformClick()
                End If
            Case Keys.F10
                If e.Shift Then
                    Btn_印刷.PerformClick()
                End If
            Case Keys.F11
                ' PerformClick does nothing when the button cannot be selected, so F11 and F12
                ' have no effect while 削除 or 保存 is disabled.
                Btn_削除.PerformClick()
            Case Keys.F12
                Btn_保存.PerformClick()

            ' Escape in 患者名 abandons the current entry: the screen is cleared, and both panels,
            ' 連続発行FLG and 保存 are disabled. Focus then returns to where the chosen mode starts.
            ' Escape anywhere else on the left panel just jumps back to 患者名.
            Case Keys.Escape        'ESCキー
                If Panel左.Enabled Then
                    If ActiveControl Is 患者名 Then
                        画面クリア()
                        Panel左.Enabled = False
                        Panel右.Enabled = False
                        連続発行FLG.Enabled = False
                        Btn_保存.Enabled = False
                        '全処理区分  フォーカス
                        Select Case Mid(処理区分.SelectedItem, 1, 1)
                            Case "1"     '新規
                                患者ID.Text = ""
                                lbl_患者ID.Enabled = False
                                処理区分.Enabled = True
                                処理区分.Focus()
                            Case "2"      '修正
                                患者ID.Enabled = True
                                Btn_検索.Enabled = True
                                患者ID.Focus()
                            Case Else
                                Exit Sub
                        End Select
                    Else
                        患者名.Focus()
                    End If
                End If

            ' F5 is caught but has no action.
            Case Keys.F5
        End Select
    End Sub

    ''' <summary>
    ''' Marks every Return character as handled, including those that KeyDown let through, such as
    ''' in the 往療ID boxes, so the key goes no further.
    ''' </summary>
    Private Sub 患者シート_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Closing is confirmed whenever 患者名 is enabled; answering No cancels the close.
    ''' </summary>
    Private Sub 患者シート_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If 患者名.Enabled Then
            If MessageBox.Show("患者データは保存されていませんが、" & vbCrLf &
                            "このまま終了しても、よろしいですか？",
                            "終了",
                            MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.No Then
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Releases both command/connection pairs, the search dialog and the four child sheets, each
    ''' only if it exists, and then disposes the form itself.
    ''' </summary>
    Private Sub 患者シート_FormClosed(ByVal Sender As Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'リソースの開放
        If Cmd IsNot Nothing Then Cmd.Dispose()
        If Cnn IsNot Nothing Then
            Cnn.Close()
            Cnn.Dispose()
        End If

        If CmdZ IsNot Nothing Then CmdZ.Dispose()
        If CnnZ IsNot Nothing Then
            CnnZ.Close()
            CnnZ.Dispose()
        End If

        If F患者Dialog IsNot Nothing Then F患者Dialog.Dispose()                        '検索ダイアログ
        If F傷病シート IsNot Nothing Then F傷病シート.Close()
        If F報告書シート IsNot Nothing Then F報告書シート.Close()
        If F保険証シート IsNot Nothing Then F保険証シート.Close()
        If F施術シート IsNot Nothing Then F施術シート.Close()

        Me.Dispose()
    End Sub

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        <Security.Permissions.SecurityPermission(Security.Permissions.SecurityAction.Demand, Flags:=Security.Permissions.SecurityPermissionFlag.UnmanagedCode)>
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Sets bit &H200 in the window class style when the form's window handle is created.
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property

#Region "GroupBox Design"
    ''' <summary>
    ''' One handler serves seven group boxes and draws a flat 3D border around the client area of
    ''' whichever box raised Paint. Because Sender is typed as Object, ClientRectangle is resolved
    ''' at run time.
    ''' </summary>
    Private Sub GroupBox_Paint(ByVal Sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupBox_電療.Paint,
                                                                                                            GroupBox_まる福自己負担.Paint,
                                                                                                            GroupBox_保険施術別.Paint,
                                                                                                            GroupBox_往療.Paint,
                                                                                                            GroupBox_負担割合.Paint,
                                                                                                            GroupBox_人体図.Paint,
                                                                                                            GroupBox_変形.Paint
        Dim r As New Rectangle

        r = Sender.ClientRectangle
        ControlPaint.DrawBorder3D(e.Graphics, r, Border3DStyle.Flat, Border3DSide.Middle)

        r = Nothing
    End Sub
#End Region

    ''' <summary>
    ''' Each sheet button follows the same order: validate the visit details, copy the header fields
    ''' onto the shared child form, show it, hide this form, then focus the child's first input.
    ''' </summary>
    Private Sub Btn_傷病_Click(sender As Object, e As EventArgs) Handles Btn_傷病.Click
        '往療画面の内容をエラーチェックしてからシート作成
        If 往療内容エラーチェック() Then

            With F傷病シート
                .lbl_患者ID.Text = 患者ID.Text
                .lbl_患者名.Text = 患者名.Text
                .lbl_保険種別.Text = 保険種別.Text
                ' The label gets "マ" when the massage option is checked and "鍼" otherwise.
                .lbl_施術別.Text = IIf(Opt_マッサージ.Checked, "マ", "鍼")

                .Show()
                Me.Hide()
                .発病年号.Focus()
            End With
        End If
    End Sub

    Private Sub Btn_保険証_Click(sender As Object, e As EventArgs) Handles Btn_保険証.Click

        '往療画面の内容をエラーチェックしてからシート作成
        If 往療内容エラーチェック() Then

            With F保険証シート
                .lbl_患者ID.Text = 患者ID.Text
                .lbl_患者名.Text = 患者名.Text
                .lbl_保険種別.Text = 保険種別.Text
                .lbl_施術別.Text = IIf(Opt_マッサージ.Checked, "マ", "鍼")
                .lbl_続柄.Text = 続柄.Text
                .lbl_まる福.Text = まる福.Text

                ' Only index 0, the lowest-coded insurance type, enables 後高_市町村名 on the insurance
                ' card sheet.
                If 保険種別.SelectedIndex = 0 Then              '健康保険の場合
                    .後高_市町村名.Enabled = True
                Else
                    .後高_市町村名.Enabled = False
                End If
                ' Index 0 is the fixed なし row added on load, so the まる福 group is usable only when
                ' a real 種別 is chosen.
                If まる福.SelectedIndex = 0 Then                     'まる福の選択がない場合
                    .GroupBoxまる福.Enabled = False
                Else
                    .GroupBoxまる福.Enabled = True
                End If

                .Show()
                Me.Hide()
                .保険者番号.Focus()
            End With
        End If
    End Sub

    Private Sub Btn_報告書_Click(sender As Object, e As EventArgs) Handles Btn_報告書.Click
        '往療画面の内容をエラーチェックしてからシート作成
        If 往療内容エラーチェック() Then

            With F報告書シート
                .lbl_患者ID.Text = 患者ID.Text
                .lbl_患者名.Text = 患者名.Text
                .lbl_保険種別.Text = 保険種別.Text
                .lbl_施術別.Text = IIf(Opt_マッサージ.Checked, "マ", "鍼")

                .Show()
                Me.Hide()
                .chk_交付.Focus()
            End With
        End If
    End Sub

    Private Sub Btn_施術_Click(sender As Object, e As EventArgs) Handles Btn_施術.Click
        '往療画面の内容をエラーチェックしてからシート作成
        If 往療内容エラーチェック() Then
            '各シート共通初期設定
            If 施術シート設定() = False Then
                Exit Sub
            End If

            With F施術シート
                .lbl_患者ID.Text = 患者ID.Text
                .lbl_患者名.Text = 患者名.Text
                .lbl_保険種別.Text = 保険種別.Text

                ' 施術別 is "0" for massage, with both part counts copied. Otherwise it is "1" and
                ' both counts are blanked.
                If Opt_マッサージ.Checked Then      '処理区分 施術別
                    .施術別.Text = "0"
                    .マ部位数1.Text = マッサージ部位数.Text
                    .マ部位数2.Text = マッサージ部位数2.Text
                Else
                    .施術別.Text = "1"
                    .マ部位数1.Text = ""
                    .マ部位数2.Text = ""
                End If

                Dim 日付 As DateTime
                If Not (DateTime.TryParse(F傷病シート.初療年号.Text & F傷病シート.初療年.Text.Trim & "年" &
                                            F傷病シート.初療月.Text.Trim & "月" & F傷病シート.初療日.Text.Trim & "日",
                                            CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, 日付)) Then

                Else
                    ' 「初検料なし」 can be chosen only when the first treatment falls in the
                    ' same year and month as M月度. For example, a first treatment in 2021/04 with
                    ' M月度 in 2021/04 enables it, while 2021/03 unticks and disables it. If the era
                    ' date does not parse, the check box is left as it was.
                    If 日付.ToString("yyyy/MM") = DateTime.Parse(M月度).ToString("yyyy/MM") Then
                        .Chk_初検料.Enabled = True
                    Else
                        .Chk_初検料.Checked = False
                        .Chk_初検料.Enabled = False
                    End If
                End If

                .画面制御FLG.Text = "0"                                 '20200904 新規はここで0
                .Show()
                Me.Hide()
                .転帰.Focus()
            End With
        End If
    End Sub

    Private Sub Btn_印刷_Click(sender As Object, e As EventArgs) Handles Btn_印刷.Click
        '往療画面の内容をエラーチェックしてからシート作成
        If 往療内容エラーチェック() Then

            '20201125 保存してない内容を印刷時にはデータ保存
            If MessageBox.Show("印刷する前に、この患者データを保存しますか？" & vbCrLf &
                               "（はい：保存、いいえ：保存しない）",
                               "保存確認",
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                '各シート共通初期設定
                If 施術シート設定() = False Then
                    Exit Sub
                End If

                F施術シート.画面制御FLG.Text = "0"                                     '新規はここで0
                If データ保存エラーチェック() = False Then    '入力データをエラーチェック
                    Exit Sub
                End If

                If データ保存() = False Then
                    Exit Sub
                End If
            End If

            印刷シート設定()

            ' A new 印刷シート is created on every print, unlike the shared sheet forms the other
            ' buttons reuse.
            With New 印刷シート
                .Show()
                Me.Hide()
            End With
        End If

    End Sub

    ''' <summary>
    ''' Returns True when no visit is selected or all visit details pass the checks. On the first
    ''' error it shows a message, focuses a field and returns False.
    ''' </summary>
    Private Function 往療内容エラーチェック() As Boolean
        ' The four visible rows are first written back into M往療明細データ at offset VScrollBar.Value,
        ' so the checks see what is on screen.
        For i As Integer = 0 To 3
            明細格納(i, i + VScrollBar.Value)       '⇔表示 (往療明細格納)
        Next

        If Opt_往療あり.Checked Then
            If String.IsNullOrEmpty(施術所_距離.Text) Then
                MessageBox.Show("往療明細 [施術所 距離]を確認して下さい。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                施術所_距離.Focus()
                Return False
            End If
            ' All 16 entries are checked. An entry with 往療ID, 前患家名, 住所 and 距離 all empty is
            ' skipped, while a partly filled entry needs both 前患家名 and 距離.
            For i As Integer = 0 To 15
                Dim j As Integer
                With M往療明細データ(i)
                    If String.IsNullOrEmpty(.往療ID) AndAlso
                       String.IsNullOrEmpty(.前患家名) AndAlso
                       String.IsNullOrEmpty(.住所) AndAlso
                       String.IsNullOrEmpty(.距離) Then

                        Continue For            'iを最後まで動かしてエラーチェックを行う
                    End If
                    If String.IsNullOrEmpty(.前患家名) Then
                        MessageBox.Show("往療明細 [前患家名]を確認して下さい。" &
                                        "(" & CStr(i + 1) & "行目)", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        往療明細_前患家名0.Focus()
                        Return False
                    End If
                    If String.IsNullOrEmpty(.距離) Then
                        MessageBox.Show("往療明細 [距離]を確認して下さい。" &
                                        "(" & CStr(i + 1) & "行目)", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        往療明細_距離0.Focus()
                        Return False
                    End If
                    For j = i + 1 To 15
                        If .前患家名 = M往療明細データ(j).前患家名 Then
                            MessageBox.Show($"往療明細 [前患家名]が重複しています。確認して下さい。{vbCrLf} " &
                                            $"前患家名:{.前患家名} ({CStr(i + 1)}行目、{CStr(j + 1)}行目)",
                                            "入力エラー",
                                            MessageBoxButtons.OK, MessageBoxIcon.Error)
                            往療明細_前患家名0.Focus()
                            Return False
                        End If
                    Next
                End With
            Next
        End If

        Return True
    End Function

End Class
