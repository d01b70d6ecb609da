' Drives a report-entry form. On load it copies labels from the patient sheet, attaches shared
' input handlers to its text boxes and fills four era combo boxes from the database. Shortcut keys
' and buttons switch to the patient, injury, insurance-card, treatment and print forms by copying
' labels into the target form, showing it and hiding this one. Printing can save first, through
' the treatment-sheet setup, error check and save routines in turn, and stops at the first one
' that fails. Free-text boxes are capped by a byte count in code page 932, and three multi-line
' boxes grow and shrink with F4.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports VB = Microsoft.VisualBasic
Partial Public Class 報告書シート

    ''' <summary>
    ''' Expanded heights for the three multi-line boxes. The F4 handlers switch each box between
    ''' this value and the height of its matching label, and LostFocus compares against this value
    ''' to decide whether to collapse the box.
    ''' </summary>
    Dim 施術内容Height As Integer = 417
    Dim 施術経過Height As Integer = 220
    Dim 高診症状Height As Integer = 498

    Private Sub 報告書シート_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' The month and practitioner labels are read from the patient sheet's default instance, so
        ' that sheet must already hold its values before this form loads.
        lbl_当月度.Text = 患者シート.lbl_当月度.Text
        lbl_施術者名.Text = 患者シート.lbl_施術者名.Text

        ' Me.Controls lists only the form's direct children, so this loop reaches top-level text
        ' boxes only. The three issue-date boxes below get the Enter handler attached by name.
        For Each myControl As Control In Me.Controls
            If TypeOf myControl Is TextBox Then
                AddHandler myControl.Enter, AddressOf TextBox_Enter
                AddHandler myControl.TextChanged, AddressOf TextBox_TextChanged
            End If
        Next

        AddHandler 交付年.Enter, AddressOf TextBox_Enter
        AddHandler 交付月.Enter, AddressOf TextBox_Enter
        AddHandler 交付日.Enter, AddressOf TextBox_Enter

        ' Each box listed here accepts only digits and control keys such as Backspace. Each box
        ' takes its handler from this list only, so a new numeric box must be added here.
        AddHandler 施術報告平均.KeyPress, AddressOf TextBox数値_KeyPress
        AddHandler 前回交付年.KeyPress, AddressOf TextBox数値_KeyPress
        AddHandler 前回交付月.KeyPress, AddressOf TextBox数値_KeyPress
        AddHandler 交付年.KeyPress, AddressOf TextBox数値_KeyPress
        AddHandler 交付月.KeyPress, AddressOf TextBox数値_KeyPress
        AddHandler 交付日.KeyPress, AddressOf TextBox数値_KeyPress

        AddHandler 高診年.KeyPress, AddressOf TextBox数値_KeyPress
        AddHandler 高診月.KeyPress, AddressOf TextBox数値_KeyPress
        AddHandler 高診日.KeyPress, AddressOf TextBox数値_KeyPress
        AddHandler 再同意年.KeyPress, AddressOf TextBox数値_KeyPress
        AddHandler 再同意月.KeyPress, AddressOf TextBox数値_KeyPress
        AddHandler 再同意日.KeyPress, AddressOf TextBox数値_KeyPress

        '施術報告　交付年号セット
        Cmd.CommandText = "SELECT * FROM [M_年号] WHERE 現在FLG>0 ORDER BY 現在FLG"
        ' Cmd and Rdr are shared objects declared outside this class. The reader is closed before
        ' anything else can reuse the command.
        Rdr = Cmd.ExecuteReader
        Do While Rdr.Read
            ' The same era names, in 現在FLG order, go into all four era combos. The SelectedIndex =
            ' 0 lines that follow need at least one matching row, otherwise setting the index
            ' throws.
            Me.前回交付年号.Items.Add(Rdr("年号名").ToString)
            Me.交付年号.Items.Add(Rdr("年号名").ToString)
            Me.高診年号.Items.Add(Rdr("年号名").ToString)
            Me.再同意年号.Items.Add(Rdr("年号名").ToString)
        Loop
        Rdr.Close()
        前回交付年号.SelectedIndex = 0
        交付年号.SelectedIndex = 0
        高診年号.SelectedIndex = 0
        再同意年号.SelectedIndex = 0

    End Sub
    Private Sub 報告書シート_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Cases that end in Exit Sub return at once. The function-key cases fall to End Select.
        Select Case e.KeyCode

            Case Keys.Enter '「Enter」キー
                If e.Control Then '「Ctrl」が押されていた場合の処理
                    If Me.ActiveControl Is 施術報告内容 OrElse Me.ActiveControl Is 施術報告経過 OrElse Me.ActiveControl Is 施術報告特記 OrElse Me.ActiveControl Is 高診症状 OrElse Me.ActiveControl Is 再同意補足 Then 'フォーカスが複数行テキストボックスの場合処理を通過させる
                    Else '複数行テキストボックスでない場合
                        e.SuppressKeyPress = True '「Enter」を送らない
                    End If
                Else
                    ' A plain Enter always moves focus to the next tab stop (nested controls
                    ' included, wrapping at the end) and is swallowed, even in multi-line boxes.
                    ' Only Ctrl+Enter can put a newline into those boxes.
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    e.SuppressKeyPress = True
                End If
                Exit Sub

            Case Keys.Delete 'Delete
                ' Option Strict Off lets Name and SelectedIndex be called late-bound on Object.
                Dim myctl As Object = Me.ActiveControl
                If TypeOf myctl Is ComboBox Then 'フォーカスがConboBoxだった場合の処理
                    If myctl.Name = "評価年号" OrElse myctl.Name = "前回交付年号" OrElse myctl.Name = "高診年号" OrElse myctl.Name = "再同意年号" Then '評価年号「元号」はNG
                    Else '評価年号「元号」以外の年号
                        ' Delete blanks any other combo. The listed era combos keep their
                        ' selection, so they are never left empty.
                        myctl.SelectedIndex = -1 '空白にする
                    End If
                End If
                Exit Sub

            Case Keys.F4    ' F4
                If e.Alt Then
                    ' Alt+F4 is marked handled and opens the patient sheet, so the usual close
                    ' shortcut switches forms instead.
                    e.Handled = True
                    Btn_患者.PerformClick()
                End If

            Case Keys.F5    ' Shift + F5
                If e.Shift Then
                    Btn_患者.PerformClick()
                End If

            Case Keys.F6    ' Shift + F6
                If e.Shift Then
                    Btn_傷病.PerformClick()
                End If

            Case Keys.F7    ' Shift + F7
                If e.Shift Then
                    Btn_保険証.PerformClick()
                End If

            Case Keys.F9    ' Shift + F9
                If e.Shift Then
                    Btn_施術.PerformClick()
                End If

            Case Keys.F10    ' Shift + F10
                If e.Shift Then
                    Btn_印刷.PerformClick()
                End If

            Case Keys.Escape
                ' Escape puts focus on the issue checkbox, the switch that enables the report
                ' fields.
                Me.chk_交付.Focus()

        End Select

    End Sub

    Private Sub 報告書シート_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        シート閉じる(Me, e, Btn_患者)
    End Sub

    Private Sub 報告書シート_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' This instance is disposed after closing, so it cannot be shown again.
        Me.Dispose()
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        <Security.Permissions.SecurityPermission(Security.Permissions.SecurityAction.Demand, Flags:=Security.Permissions.SecurityPermissionFlag.UnmanagedCode)> _
        Get
            Const CS_NOCLOSE As Integer = 512
            Dim Wk As CreateParams = MyBase.CreateParams
            ' CS_NOCLOSE (512) is OR-ed into the window class style, which disables the title-bar
            ' close button. The user leaves this form through the navigation buttons.
            Wk.ClassStyle = Wk.ClassStyle Or CS_NOCLOSE
            Return Wk
        End Get
    End Property
    Private Sub Btn_患者_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_患者.Click
        '--画面遷移
        患者シート.Show()
        ' Hiding keeps this form and its entries alive for later switches back. Focus is set after
        ' Show because a hidden control cannot take focus.
        Me.Hide()
        '--フォーカス位置
        患者シート.患者名.Focus()

    End Sub

    Private Sub Btn_傷病_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_傷病.Click
        ' Labels are copied before Show so the injury form opens with this patient's identity.
        ' Focus is set only after it is visible.
        With F傷病シート
            .lbl_患者ID.Text = Me.lbl_患者ID.Text
            .lbl_患者名.Text = Me.lbl_患者名.Text
            .lbl_保険種別.Text = Me.lbl_保険種別.Text
            .lbl_施術別.Text = Me.lbl_施術別.Text
            .Show()
            Me.Hide()
            .発病年号.Focus()
        End With
    End Sub

    Private Sub Btn_保険証_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_保険証.Click
        With F保険証シート
            .lbl_患者ID.Text = Me.lbl_患者ID.Text
            .lbl_患者名.Text = Me.lbl_患者名.Text
            .lbl_保険種別.Text = Me.lbl_保険種別.Text
            .lbl_施術別.Text = Me.lbl_施術別.Text
            .lbl_続柄.Text = 患者シート.続柄.Text
            .lbl_まる福.Text = 患者シート.まる福.Text
            ' Settings are read from the patient sheet's selections. Index 0 of 保険種別 enables the
            ' municipality field, and index 0 of まる福 disables the まる福 group. Any other index
            ' reverses each.
            If 患者シート.保険種別.SelectedIndex = 0 Then  '後期高齢者医療"
                .後高_市町村名.Enabled = True
            Else
                .後高_市町村名.Enabled = False
            End If

            If 患者シート.まる福.SelectedIndex = 0 Then  '保険証がない
                .GroupBoxまる福.Enabled = False
            Else
                .GroupBoxまる福.Enabled = True
            End If

            .Show()
            Me.Hide()
            .保険者番号.Focus()
        End With

    End Sub

    Private Sub Btn_施術_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_施術.Click
        ' If the treatment-sheet setup returns False, the form does not switch.
        If 施術シート設定() Then
            With F施術シート
                .lbl_患者ID.Text = Me.lbl_患者ID.Text
                .lbl_患者名.Text = Me.lbl_患者名.Text
                .lbl_保険種別.Text = Me.lbl_保険種別.Text
                ' Massage mode sets 施術別 to "0" and copies both area counts. Any other mode sets
                ' "1" and clears them.
                If 患者シート.Opt_マッサージ.Checked Then
                    .施術別.Text = "0"
                    .マ部位数1.Text = 患者シート.マッサージ部位数.Text
                    .マ部位数2.Text = 患者シート.マッサージ部位数2.Text
                Else
                    .施術別.Text = "1"
                    .マ部位数1.Text = ""
                    .マ部位数2.Text = ""
                End If

                '"初療"が、請求月度と同月ならば"初検料"をチェック可とする
                Dim 初療日付 As DateTime
                ' The date string is built as era name + year + 年 + month + 月 + day + 日 and parsed
                ' with CI_jaJP. If parsing fails, the checkbox is left exactly as it was. Example:
                ' a date on the 28th of the billing month enables it. A date on the 1st of the
                ' following month unticks and disables it.
                If DateTime.TryParse(F傷病シート.初療年号.Text + F傷病シート.初療年.Text.Trim + "年" + F傷病シート.初療月.Text.Trim + "月" + F傷病シート.初療日.Text.Trim + "日", CI_jaJP, System.Globalization.DateTimeStyles.AssumeLocal, 初療日付) Then
                    ' Only the year and month are compared. Any day in the billing month enables
                    ' 「初検料なし」 (the fee is charged unless it is ticked).
                    If 初療日付.ToString("yyyy/MM") = DateTime.Parse(M月度).ToString("yyyy/MM") Then
                        .Chk_初検料.Enabled = True
                    Else
                        .Chk_初検料.Checked = False
                        .Chk_初検料.Enabled = False
                    End If
                End If

                ' 画面制御FLG is reset to "0" here and in the print path before the treatment form is
                ' used.
                .画面制御FLG.Text = "0"

                .Show()
                Me.Hide()
                .転帰.Focus()
            End With
        End If

    End Sub
    Private Sub Btn_印刷_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_印刷.Click

        ' No skips saving entirely and goes straight to printing. Yes runs setup, error check and
        ' save in that order, and any False result aborts printing.
        If (MessageBox.Show("印刷する前に、この患者データを保存しますか？" & Chr(13) & Chr(10) & "（はい：保存、いいえ：保存しない）", "保存確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)) = System.Windows.Forms.DialogResult.Yes Then

            If 施術シート設定() Then
                F施術シート.画面制御FLG.Text = "0"
                If データ保存エラーチェック() Then   'データ保存エラーチェック
                    If Not データ保存() Then                               'データ保存
                        Exit Sub
                    End If
                Else
                    Exit Sub
                End If
            Else
                Exit Sub
            End If
        End If

        印刷シート設定()
        ' A new print form is created on each press rather than reusing a default instance.
        ' 印刷シート設定 runs first to prepare its data.
        Dim frm As New 印刷シート
        frm.Show()
        Me.Hide()

    End Sub
    Private Sub chk_交付_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_交付.CheckedChanged
        ' A ticked box enables the report fields and gives them the normal window colour. An
        ' unticked box disables them with a greyed background, so their contents stay visible but
        ' cannot be edited.
        If chk_交付.Checked = True Then
            chk_交付.ForeColor = System.Drawing.Color.MediumBlue
            施術報告傷病名.Enabled = True
            施術報告傷病名.BackColor = SystemColors.Window
            施術報告内容.Enabled = True
            施術報告内容.BackColor = SystemColors.Window
            施術報告平均.Enabled = True
            施術報告平均.BackColor = SystemColors.Window
            施術報告経過.Enabled = True
            施術報告経過.BackColor = SystemColors.Window
            施術報告特記.Enabled = True
            施術報告特記.BackColor = SystemColors.Window
            Me.Panel報告.Enabled = True
            lbl_施術報告内容頻度.Enabled = True
            lbl_施術報告傷病名.Enabled = True
            lbl_施術報告内容.Enabled = True
            lbl_施術報告頻度.Enabled = True
            lbl_施術報告経過.Enabled = True
            lbl_施術報告特記.Enabled = True
        Else
            chk_交付.ForeColor = SystemColors.ControlText
            施術報告傷病名.Enabled = False
            施術報告傷病名.BackColor = SystemColors.ControlLight
            施術報告内容.Enabled = False
            施術報告内容.BackColor = SystemColors.ControlLight
            施術報告平均.Enabled = False
            施術報告平均.BackColor = SystemColors.ControlLight
            施術報告経過.Enabled = False
            施術報告経過.BackColor = SystemColors.ControlLight
            施術報告特記.Enabled = False
            施術報告特記.BackColor = SystemColors.ControlLight
            Me.Panel報告.Enabled = False
            lbl_施術報告内容頻度.Enabled = False
            lbl_施術報告傷病名.Enabled = False
            lbl_施術報告内容.Enabled = False
            lbl_施術報告頻度.Enabled = False
            lbl_施術報告経過.Enabled = False
            lbl_施術報告特記.Enabled = False
        End If

    End Sub

    'テキストボックス--------------------------------------------------------------------------------------
    Private Sub 施術報告内容_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 施術報告内容.Enter
        施術報告内容.SelectionStart = 0
    End Sub
    ''' <summary>
    ''' The box counts as collapsed when its height equals its label's height. F4 then expands it
    ''' and brings it to the front so it can overlap the controls below. Pressed again, or at any
    ''' other height, F4 shrinks it back to the label height.
    ''' </summary>
    Private Sub 施術報告内容_KeyDown(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 施術報告内容.KeyDown
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.F4 ' F4
                If 施術報告内容.Height = lbl_施術報告内容.Height Then
                    施術報告内容.Height = 施術内容Height
                    施術報告内容.BringToFront()
                Else
                    施術報告内容.Height = lbl_施術報告内容.Height
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Leaving the box collapses it only if it is at the expanded height.
    ''' </summary>
    Private Sub 施術報告内容_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles 施術報告内容.LostFocus
        If 施術報告内容.Height = 施術内容Height Then '内容欄編集
            施術報告内容.Height = lbl_施術報告内容.Height
        End If
    End Sub

    Private Sub 施術報告経過_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 施術報告経過.Enter
        施術報告経過.SelectionStart = 0
    End Sub
    ''' <summary>
    ''' Same F4 toggle as 施術報告内容, using 施術経過Height for the expanded state.
    ''' </summary>
    Private Sub 施術報告経過_KeyDown(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 施術報告経過.KeyDown
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.F4 ' F4
                If 施術報告経過.Height = lbl_施術報告経過.Height Then
                    施術報告経過.Height = 施術経過Height
                    施術報告経過.BringToFront()
                Else
                    施術報告経過.Height = lbl_施術報告経過.Height
                End If
        End Select
    End Sub
    Private Sub 施術報告経過_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles 施術報告経過.LostFocus
        If 施術報告経過.Height = 施術経過Height Then '経過欄編集
            施術報告経過.Height = lbl_施術報告経過.Height
        End If
    End Sub

    Private Sub 高診症状_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 高診症状.Enter
        高診症状.SelectionStart = 0
    End Sub
    ''' <summary>
    ''' Same F4 toggle, expanding to 高診症状Height and collapsing to lbl_高診症状's height.
    ''' </summary>
    Private Sub 高診症状_KeyDown(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 高診症状.KeyDown
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.F4 ' F4
                If 高診症状.Height = lbl_高診症状.Height Then
                    高診症状.Height = 高診症状Height
                    高診症状.BringToFront()
                Else
                    高診症状.Height = lbl_高診症状.Height
                End If
        End Select
    End Sub
    Private Sub 高診症状_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles 高診症状.LostFocus
        If 高診症状.Height = 高診症状Height Then
            高診症状.Height = lbl_高診症状.Height
        End If
    End Sub

    Private Sub TextBox_Enter(ByVal Sender As Object, ByVal e As System.EventArgs)
        ' Only an exact TextBox type passes. A subclass of TextBox would not match.
        If Sender.GetType Is GetType(TextBox) Then
            ' Boxes with IME disabled get all their text selected, so typing replaces it. Other
            ' boxes put the caret at the end, so typing appends.
            If Sender.IMEMode = ImeMode.Disable Then
                Sender.SelectAll()
            Else
                Sender.SelectionStart = Sender.Text.Length
            End If
        End If
    End Sub

    Private Sub TextBox_TextChanged(ByVal Sender As Object, ByVal e As System.EventArgs)
        ' The byte cap runs only when MaxLength is 0 or less. Boxes with a positive MaxLength rely
        ' on the character limit alone.
        If Sender.MaxLength > 0 Then
        Else
            Dim 最大バイト数 As Integer, 入力バイト数 As Integer
            ' Byte limits are chosen by control name. Any name not listed gets 20 bytes.
            Select Case Sender.Name
                Case "施術報告内容", "施術報告経過", "高診症状"
                    最大バイト数 = 400
                Case "施術報告傷病名"
                    最大バイト数 = 84
                Case "施術報告特記"
                    最大バイト数 = 160
                Case "再同意補足"
                    最大バイト数 = 250
                Case Else
                    最大バイト数 = 20
            End Select
            入力バイト数 = System.Text.Encoding.GetEncoding(932).GetByteCount(Sender.Text)
            If 最大バイト数 < 入力バイト数 Then
                Dim 入力Text As String = Sender.Text
                Dim 文字数 As Integer = 入力Text.Length
                ' Characters are dropped from the end until the prefix fits. Example: with a
                ' 20-byte limit and 11 two-byte characters (22 bytes), the count drops to 10 (20
                ' bytes).
                Do While 文字数 > 0 AndAlso System.Text.Encoding.GetEncoding(932).GetByteCount(入力Text.Substring(0, 文字数)) > 最大バイト数
                    文字数 -= 1
                Loop
                ' Setting Text fires TextChanged again. The shorter text now fits, so the second
                ' pass changes nothing. The caret then goes to the end of the kept text.
                Sender.Text = 入力Text.Substring(0, 文字数)
                Sender.SelectionStart = 文字数
            End If
        End If
    End Sub

    Private Sub TextBox数値_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Char.IsDigit also accepts other Unicode decimal digits such as full-width ones. Letters
        ' and symbols are blocked by marking the key handled.
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

End Class
