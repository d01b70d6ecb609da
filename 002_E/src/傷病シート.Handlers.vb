' Event handlers for a Windows Forms entry sheet that records an injury or illness, its dates, the
' consenting doctor and a condition report for one patient. On load it fills its era and illness
' drop-downs from the M_年号 and M_傷病 tables through the shared Cmd and Rdr objects, and it wires
' generic enter, change and numeric-key handlers. Each time the form is activated, it switches
' between a massage layout and an acupuncture layout based on 患者シート.Opt_マッサージ. The navigation
' buttons copy patient labels into a sibling sheet, show that sheet and hide this one. When a
' first-treatment date or a consent date is validated, the code can fill in the consent period
' from that date, using M月度 and the shared fields M要加療期間1 and M要加療期間2.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports System.Globalization

Partial Public Class 傷病シート
    Inherits System.Windows.Forms.Form

    Public WithEvents 状態_痛みの強さ As System.Windows.Forms.ComboBox
    Public WithEvents Label67 As System.Windows.Forms.Label
    Public WithEvents Label68 As System.Windows.Forms.Label
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents 業務上その他 As System.Windows.Forms.TextBox
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label

    ''' <summary>
    ''' Runs on every activation, not just the first, so the layout follows any massage or
    ''' acupuncture change made on the patient sheet before returning here. AutoSize is turned off
    ''' first because a single-line TextBox otherwise ignores an explicit Height.
    ''' </summary>
    Private Sub 傷病シート_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        業務上その他.AutoSize = False
        業務上その他.Height = 27

        ' A fully transparent form skips the layout work; only the textbox sizing above is
        ' applied.
        If Me.Opacity = 0 Then Exit Sub

        ' Both branches move the same labels and fields. They differ only in which panel is
        ' visible and which set of stored Top and height values they use (状マ_ or 状は_).
        If 患者シート.Opt_マッサージ.Checked = True Then
            Me.Panelマッサージ.Visible = True '表示
            Me.Panel鍼灸.Visible = False  '非表示
            lbl_前月の評価.Top = 状マ_前月の評価Top
            lbl_改善や変化.Top = 状マ_改善や変化Top
            lbl_状態記入書.Top = 状マ_必要な理由Top
            lbl_状態記入書.Size = New Size(lbl_状態記入書.Width, 状マ_必要な理由Hight)
            Me.Panel前月の評価.Top = 状マ_前月の評価Top
            Me.状態_改善変化.Top = 状マ_改善や変化Top
            Me.lbl_改善や変化補足.Top = 状マ_改善や変化Top
            Me.状態_必要な理由.Top = 状マ_必要な理由Top
            Me.状態_必要な理由.Size = New Size(状態_必要な理由.Width, 状マ_必要な理由Hight)
        Else
            Me.Panelマッサージ.Visible = False '非表示
            Me.Panel鍼灸.Visible = True  '表示
            lbl_前月の評価.Top = 状は_前月の評価Top
            lbl_改善や変化.Top = 状は_改善や変化Top
            lbl_状態記入書.Top = 状は_必要な理由Top
            lbl_状態記入書.Size = New Size(lbl_状態記入書.Width, 状は_必要な理由Hight)
            Me.Panel前月の評価.Top = 状は_前月の評価Top
            Me.状態_改善変化.Top = 状は_改善や変化Top
            Me.lbl_改善や変化補足.Top = 状は_改善や変化Top
            Me.状態_必要な理由.Top = 状は_必要な理由Top
            Me.状態_必要な理由.Size = New Size(状態_必要な理由.Width, 状は_必要な理由Hight)
        End If
    End Sub

    Private Sub 傷病シート_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The option change raises Opt_同意書_CheckedChanged, so the document-type radio colours are
        ' set from the start.
        Opt_同意書.Checked = True

        lbl_当月度.Text = 患者シート.lbl_当月度.Text
        lbl_施術者名.Text = 患者シート.lbl_施術者名.Text

        'イベントハンドラの追加
        Dim ctrl As Control
        ' Me.Controls holds only the form's direct children, so text boxes inside panels or group
        ' boxes are not wired by this loop.
        For Each ctrl In Me.Controls
            If TypeOf ctrl Is TextBox Then
                AddHandler ctrl.Enter, AddressOf TextBox_Enter
                AddHandler ctrl.TextChanged, AddressOf TextBox_TextChanged
            End If
        Next
        'ComboboxのEnterイベントはイベントハンドラの追加をしている為、コントロールを一つずつ追加
        AddHandler 傷病名.Enter, AddressOf TextBox_Enter
        AddHandler 状態_症状その他.Enter, AddressOf TextBox_Enter
        'ComboboxのTextChangedイベントはイベントハンドラの追加をしている為、コントロールを一つずつ追加
        AddHandler 傷病名.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 状態_症状その他.TextChanged, AddressOf TextBox_TextChanged
        ' The numeric key filter is attached only to the day, month and year parts of the four
        ' dates on this sheet. Era combo boxes keep free key entry.
        AddHandler 初療年.KeyPress, AddressOf TextBox数値_KeyPress
        AddHandler 初療月.KeyPress, AddressOf TextBox数値_KeyPress
        AddHandler 初療日.KeyPress, AddressOf TextBox数値_KeyPress
        AddHandler 同意年.KeyPress, AddressOf TextBox数値_KeyPress
        AddHandler 同意月.KeyPress, AddressOf TextBox数値_KeyPress
        AddHandler 同意日.KeyPress, AddressOf TextBox数値_KeyPress
        AddHandler 同意自年.KeyPress, AddressOf TextBox数値_KeyPress
        AddHandler 同意自月.KeyPress, AddressOf TextBox数値_KeyPress
        AddHandler 同意自日.KeyPress, AddressOf TextBox数値_KeyPress
        AddHandler 同意至年.KeyPress, AddressOf TextBox数値_KeyPress
        AddHandler 同意至月.KeyPress, AddressOf TextBox数値_KeyPress
        AddHandler 同意至日.KeyPress, AddressOf TextBox数値_KeyPress
        AddHandler 状態_評価年.KeyPress, AddressOf TextBox数値_KeyPress
        AddHandler 状態_評価月.KeyPress, AddressOf TextBox数値_KeyPress
        AddHandler 状態_評価日.KeyPress, AddressOf TextBox数値_KeyPress


        'コンボボックス作成
        Cmd.CommandText = "SELECT * FROM [M_年号] WHERE 使用FLG>0 ORDER BY 使用FLG"
        ' Cmd and Rdr are shared objects. Each reader is closed before the command text is changed
        ' and run again.
        Rdr = Cmd.ExecuteReader
        While Rdr.Read = True
            発病年号.Items.Add(Rdr("年号名").ToString)
            初療年号.Items.Add(Rdr("年号名").ToString)
        End While
        Rdr.Close()

        発病年号.Items.Add("")

        ' The consent and evaluation eras come from rows flagged 現在FLG rather than 使用FLG, so these
        ' lists can be shorter than the onset and first-treatment lists.
        Cmd.CommandText = "SELECT * FROM [M_年号] WHERE 現在FLG>0 ORDER BY 現在FLG"
        Rdr = Cmd.ExecuteReader
        While Rdr.Read = True
            同意年号.Items.Add(Rdr("年号名").ToString)
            同意自年号.Items.Add(Rdr("年号名").ToString)
            同意至年号.Items.Add(Rdr("年号名").ToString)
            状態_評価年号.Items.Add(Rdr("年号名").ToString)
        End While
        Rdr.Close()

        Cmd.CommandText = "SELECT * FROM [M_傷病] ORDER BY 傷病ID"
        Rdr = Cmd.ExecuteReader
        While Rdr.Read = True
            傷病名.Items.Add(Rdr("傷病名").ToString)
        End While
        Rdr.Close()

        '初期値挿入
        発病年号.SelectedIndex = 2
        初療年号.SelectedIndex = 0
        業務上外.SelectedIndex = 0
        同意年号.SelectedIndex = 0
        同意自年号.SelectedIndex = 0
        同意至年号.SelectedIndex = 0
        状態_評価年号.SelectedIndex = 0
    End Sub

    Private Sub 傷病シート_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'キーを押したときの処理
        Select Case e.KeyCode
            ' Plain Enter moves focus forward with wrap-around, including into nested containers,
            ' and swallows the key. Ctrl+Enter is swallowed everywhere except the two multi-line
            ' fields, where it is let through.
            Case Keys.Return
                If e.Control = True Then
                    If Me.ActiveControl Is レセプト摘要 OrElse _
                        Me.ActiveControl Is 状態_必要な理由 Then
                    Else
                        e.SuppressKeyPress = True
                    End If
                Else
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    e.SuppressKeyPress = True
                End If
                Exit Select

            'F4キーで患者シート
            Case Keys.F4
                ' Alt+F4 is marked handled and sent to the patient-sheet button, so it switches
                ' sheets instead of acting as a plain close.
                If e.Alt = True Then
                    e.Handled = True
                    Btn_患者.PerformClick()
                End If
                Exit Select

            ' Shift+F5 does the same as Alt+F4.
            Case Keys.F5
                If e.Shift = True Then
                    Btn_患者.PerformClick()
                End If
                Exit Select

            'F7キーで保険証シート
            Case Keys.F7
                If e.Shift = True Then
                    Btn_保険証.PerformClick()
                End If
                Exit Select

            'F8キーで報告書シート
            Case Keys.F8
                If e.Shift = True Then
                    Btn_報告書.PerformClick()
                End If
                Exit Select

            'F9キーで施術シート
            Case Keys.F9
                If e.Shift = True Then
                    Btn_施術.PerformClick()
                End If
                Exit Select

            'F10キーで印刷シート
            Case Keys.F10
                If e.Shift = True Then
                    Btn_印刷.PerformClick()
                End If
                Exit Select


            ' Escape returns focus to the onset era, the first field of the sheet.
            Case Keys.Escape
                発病年号.Focus()

            ' F6 is listed but performs no action.
            Case Keys.F6
        End Select
    End Sub

    Private Sub 傷病シート_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
    End Sub


    ''' <summary>
    ''' Closing is handed to シート閉じる together with this form, the event args and the patient-sheet
    ''' button.
    ''' </summary>
    Private Sub 傷病シート_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        シート閉じる(Me, e, Btn_患者)
    End Sub

    Private Sub 傷病シート_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MyBase.Dispose()
    End Sub


    ''' <summary>
    ''' Read when the window handle is created, so the extra class-style bit applies to the window
    ''' class of this form from creation onward.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        <Security.Permissions.SecurityPermission( _
        Security.Permissions.SecurityAction.Demand, _
        Flags:=Security.Permissions.SecurityPermissionFlag.UnmanagedCode)> _
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or &H200 '&H200を追加する
            Return cp
        End Get
    End Property


    ''' <summary>
    ''' Paints a flat border around the sender's client rectangle. Sender is late-bound, which
    ''' Option Strict Off allows.
    ''' </summary>
    Private Sub GroupBox_Paint(ByVal Sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        'グループボックスの線を変更する
        Dim r As Rectangle = Sender.ClientRectangle
        ControlPaint.DrawBorder3D(e.Graphics, r, Border3DStyle.Flat, Border3DSide.Middle)

        r = Nothing
    End Sub


    Private Sub Btn_患者_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_患者.Click
        患者シート.Show()
        Me.Hide()
        患者シート.患者名.Focus()
    End Sub

    ''' <summary>
    ''' Uses the shared F保険証シート instance, so any values already on that sheet stay there apart from
    ''' the labels copied here.
    ''' </summary>
    Private Sub Btn_保険証_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_保険証.Click
        Dim F As 保険証シート = F保険証シート

        F.lbl_患者ID.Text = Me.lbl_患者ID.Text
        F.lbl_患者名.Text = Me.lbl_患者名.Text
        F.lbl_保険種別.Text = Me.lbl_保険種別.Text
        F.lbl_施術別.Text = Me.lbl_施術別.Text
        F.lbl_続柄.Text = 患者シート.続柄.Text
        F.lbl_まる福.Text = 患者シート.まる福.Text

        ' The municipality field is enabled only when the patient sheet's insurance type is at
        ' index 0.
        If 患者シート.保険種別.SelectedIndex = 0 Then
            F.後高_市町村名.Enabled = True
        Else
            F.後高_市町村名.Enabled = False
        End If

        ' The group box is enabled only when the patient sheet's まる福 selection is anything other
        ' than index 0.
        If 患者シート.まる福.SelectedIndex = 0 Then
            F.GroupBoxまる福.Enabled = False
        Else
            F.GroupBoxまる福.Enabled = True
        End If


        ' Show comes before Hide and Focus so the target form is visible when it receives focus.
        F.Show()
        Me.Hide()
        F.保険者番号.Focus()

        F = Nothing
    End Sub

    Private Sub Btn_報告書_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_報告書.Click
        Dim F As 報告書シート = F報告書シート

        F.lbl_患者ID.Text = Me.lbl_患者ID.Text
        F.lbl_患者名.Text = Me.lbl_患者名.Text
        F.lbl_保険種別.Text = Me.lbl_保険種別.Text
        F.lbl_施術別.Text = Me.lbl_施術別.Text

        F.Show()
        Me.Hide()
        F.chk_交付.Focus()
    End Sub

    Private Sub Btn_施術_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_施術.Click
        '前処理
        If 施術シート設定() = False Then Exit Sub
        'ボタンクリック時処理
        Dim F As 施術シート = F施術シート

        F.lbl_患者ID.Text = lbl_患者ID.Text
        F.lbl_患者名.Text = lbl_患者名.Text
        F.lbl_保険種別.Text = lbl_保険種別.Text

        ' 施術別 is set to "0" for massage and "1" otherwise. The two part counts are copied only for
        ' massage and are cleared for any other treatment.
        If 患者シート.Opt_マッサージ.Checked = True Then
            F.施術別.Text = "0"
            '202501 【完】施術シート部位数入力項目2つ追加
            F.マ部位数1.Text = 患者シート.マッサージ部位数.Text
            F.マ部位数2.Text = 患者シート.マッサージ部位数2.Text
        Else
            F.施術別.Text = "1"
            '202501 【完】施術シート部位数入力項目2つ追加
            F.マ部位数1.Text = ""
            F.マ部位数2.Text = ""
        End If
        '201911【完】同月に初検料を複数にチェックがあるのを防ぐジャンプ処理、同月初検料を
        Dim 初療日 As New Date '初
        ' The date text is assembled as era + year + 年 + month + 月 + day + 日 and parsed with
        ' CI_jaJP, taking the values from F傷病シート.
        If Date.TryParse(F傷病シート.初療年号.Text & F傷病シート.初療年.Text.Trim & "年" & F傷病シート.初療月.Text.Trim & "月" & F傷病シート.初療日.Text.Trim & "日", CI_jaJP, DateTimeStyles.AssumeLocal, 初療日) Then
            ' 「初検料なし」 can be ticked only when first treatment is in the billing month.
            ' Otherwise it is cleared and locked. If the date does not parse, the checkbox is left
            ' unchanged.
            If 初療日.ToString("yyyy/MM") = Date.Parse(M月度).ToString("yyyy/MM") Then
                F.Chk_初検料.Enabled = True
            Else
                F.Chk_初検料.Checked = False
                F.Chk_初検料.Enabled = False
            End If
        End If

        ' Both this button and the print path set 画面制御FLG to "0" before the treatment sheet is
        ' used.
        F.画面制御FLG.Text = "0"
        'ジャンプ処理
        F.Show()
        Me.Hide()
        F.転帰.Focus()

        F = Nothing
    End Sub

    Private Sub Btn_印刷_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_印刷.Click
        ' Answering Yes runs setup, an error check and a save in that order. A False result from
        ' any of them cancels the whole click, and nothing is printed. Answering No goes straight
        ' to printing.
        If MessageBox.Show("印刷する前に、この患者データを保存しますか？" & vbCrLf & "（はい：保存、いいえ：保存しない）" _
            , "保存確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

            '前処理
            If 施術シート設定() = False Then Exit Sub
            F施術シート.画面制御FLG.Text = "0"
            'データ保存
            If データ保存エラーチェック() = False Then Exit Sub
            If データ保存() = False Then Exit Sub

        End If

        '印刷処理
        印刷シート設定()

        ' A new 印刷シート is created on every click, unlike the shared instances used for the other
        ' sheets.
        Dim F As New 印刷シート
        F.Show()
        Me.Hide()
    End Sub


    ''' <summary>
    ''' 検索結果CD is cleared before the dialog opens, so it is still empty afterwards if no doctor was
    ''' picked, and no lookup is run.
    ''' </summary>
    Private Sub Btn_同意検索_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles Btn_同意検索.Click
        検索結果CD = ""
        Using F同意検索 As New M同意医師Dialog()
            F同意検索.ShowDialog(Me)
            F同意検索.Dispose()
        End Using
        Application.DoEvents()

        If String.IsNullOrEmpty(検索結果CD.Trim) = False Then
            ' Single quotes in the code are doubled so they stay inside the SQL string literal. If
            ' no row matches, the four doctor fields keep their current text.
            Cmd.CommandText = "SELECT * FROM [M_医師] WHERE 医師ID='" & 検索結果CD.Replace("'", "''") & "'"
            Rdr = Cmd.ExecuteReader
            If Rdr.HasRows Then
                Rdr.Read()
                同意医師名.Text = Rdr("医師名").ToString
                同意フリガナ.Text = Rdr("ﾌﾘｶﾞﾅ").ToString
                同意病院名.Text = Rdr("病院名").ToString
                同意住所.Text = Rdr("住所").ToString
            End If
            Rdr.Close()
        End If
        同意医師名.Focus()
    End Sub


    ''' <summary>
    ''' Nothing happens while any date part is blank or while the patient sheet's insurance type
    ''' value is "99".
    ''' </summary>
    Private Sub 初療日_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 初療日.Validated
        If String.IsNullOrEmpty(初療年.Text.Trim) OrElse _
            String.IsNullOrEmpty(初療月.Text.Trim) OrElse _
            String.IsNullOrEmpty(初療日.Text.Trim) OrElse _
            患者シート.保険種別.SelectedValue = "99" Then Exit Sub

        ' The work runs only when at least one part was edited. The Modified flags are then reset,
        ' so validating again without further edits does nothing.
        If 初療年.Modified = False AndAlso _
            初療月.Modified = False AndAlso _
            初療日.Modified = False Then
            Exit Sub
        Else
            初療年.Modified = False : 初療月.Modified = False : 初療日.Modified = False
        End If

        Dim 初療年月日 As New Date
        ' On a parse failure, focus goes back to the year and nothing is filled in.
        If Not Date.TryParse(初療年号.Text & 初療年.Text.Trim & "年" & 初療月.Text.Trim & "月" & 初療日.Text.Trim & "日", CI_jaJP, DateTimeStyles.AssumeLocal, 初療年月日) Then
            MessageBox.Show("[初療年月日]を確認して下さい。（日付形式不正）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            初療年.Focus() : Exit Sub
        End If
        '自動変換かけるため、元号名チェック
        If 初療年号.Text & 初療年.Text.Trim <> Date.Parse(初療年月日).ToString("ggy", CI_jaJP) Then
            MessageBox.Show("[初療年月日]を確認してください。" & vbCrLf & "（元号が不正です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            初療年.Focus() : Exit Sub
        End If

        ' The consent period is filled in only when first treatment falls in the billing month
        ' M月度. Otherwise the handler ends here.
        If Date.Parse(M月度).ToString("yyyy/MM") <> 初療年月日.ToString("yyyy/MM") Then
            Exit Sub
        Else
            ' The dates are compared as zero-padded text, which sorts in the same order as the
            ' dates themselves. Before 2018/10/01 the two periods are 2 and 3 months; from that
            ' day on they are 5 and 6.
            If 初療年月日.ToString("yyyy/MM/dd") < "2018/10/01" Then
                M要加療期間1 = 2
                M要加療期間2 = 3
            Else
                M要加療期間1 = 5
                M要加療期間2 = 6
            End If

            'PostGreSQL>> 201505 同意自年月日開始日自動入力 >>
            同意自年号.SelectedIndex = 初療年号.SelectedIndex '同意自年号
            同意自年.Text = 初療年.Text   '同意自
            同意自月.Text = 初療月.Text   '同意自
            同意自日.Text = 初療日.Text   '同意自

            Dim 同意至 As Date
            ' A day of 15 or earlier uses the shorter period. For example, 2018/09/20 falls before
            ' the cut-off, and because its day is over 15 it gets 3 months, so 2018/12/20 becomes
            ' 同意至 with day 31, the last day of December.
            If Integer.Parse(初療日.Text) <= 15 Then
                同意至 = 初療年月日.AddMonths(M要加療期間1)
            Else
                同意至 = 初療年月日.AddMonths(M要加療期間2)
            End If
            ' The end date always becomes the last day of the computed month. Era and two-digit
            ' year come from CI_jaJP, with leading zeros removed so the text matches the unpadded
            ' year entry.
            Dim 同意至月末日 As Integer = DateTime.DaysInMonth(同意至.Year, 同意至.Month)
            同意至年号.Text = 同意至.ToString("gg", CI_jaJP)
            同意至年.Text = 同意至.ToString("yy", CI_jaJP).TrimStart("0")
            同意至月.Text = 同意至.Month
            同意至日.Text = 同意至月末日
            '<<
        End If
    End Sub

    ''' <summary>
    ''' Follows the same validation steps as 初療日_Validated, but starts from the consent date.
    ''' </summary>
    Private Sub 同意日_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 同意日.Validated
        If String.IsNullOrEmpty(同意年.Text.Trim) OrElse _
           String.IsNullOrEmpty(同意月.Text.Trim) OrElse _
           String.IsNullOrEmpty(同意日.Text.Trim) Then
            Exit Sub
        End If

        If 同意年.Modified = False AndAlso _
            同意月.Modified = False AndAlso _
            同意日.Modified = False Then
            Exit Sub
        Else
            同意年.Modified = False : 同意月.Modified = False : 同意日.Modified = False
        End If

        Dim 同意年月日 As New Date
        If Not Date.TryParse(同意年号.Text & 同意年.Text.Trim & "年" & 同意月.Text.Trim & "月" & 同意日.Text.Trim & "日", CI_jaJP, DateTimeStyles.AssumeLocal, 同意年月日) Then
            MessageBox.Show("[同意日]を確認して下さい。（日付形式不正）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            同意年.Focus() : Exit Sub
        End If
        '自動変換かけるため、元号名チェック
        If 同意年号.Text & 同意年.Text.Trim <> Date.Parse(同意年月日).ToString("ggy", CI_jaJP) Then
            MessageBox.Show("[同意日]を確認してください。" & vbCrLf & "（元号が不正です）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            同意年.Focus() : Exit Sub
        End If

        Dim 初療年月日 As New Date
        ' The result of this parse is not checked. If it fails, the date keeps its default value,
        ' whose month never equals the billing month, so the fill-in below runs.
        Date.TryParse(初療年号.Text & 初療年.Text.Trim & "年" & 初療月.Text.Trim & "月" & 初療日.Text.Trim & "日", CI_jaJP, DateTimeStyles.AssumeLocal, 初療年月日)
        ' This is the reverse of the first-treatment rule: the period is filled from the consent
        ' date only when first treatment is not in the billing month.
        If Date.Parse(M月度).ToString("yyyy/MM") = 初療年月日.ToString("yyyy/MM") Then
            Exit Sub
        Else
            ' The cut-off is tested against the consent date here, not the first-treatment date,
            ' so the 2/3 or 5/6 month periods follow the consent date.
            If 同意年月日.ToString("yyyy/MM/dd") < "2018/10/01" Then
                M要加療期間1 = 2
                M要加療期間2 = 3
            Else
                M要加療期間1 = 5
                M要加療期間2 = 6
            End If

            'PostGreSQL>> 201505 同意自年月日開始日自動入力 >>
            同意自年号.SelectedIndex = 同意年号.SelectedIndex '同意自年号
            同意自年.Text = 同意年.Text   '同意自
            同意自月.Text = 同意月.Text   '同意自
            同意自日.Text = 同意日.Text   '同意自

            Dim 同意至 As Date
            ' A consent day of 15 or earlier takes the shorter period, and the end date is then
            ' moved to the last day of its month, exactly as in the first-treatment path.
            If Integer.Parse(同意日.Text) <= 15 Then
                同意至 = 同意年月日.AddMonths(M要加療期間1)
            Else
                同意至 = 同意年月日.AddMonths(M要加療期間2)
            End If
            Dim 同意至月末日 As Integer = DateTime.DaysInMonth(同意至.Year, 同意至.Month)
            同意至年号.Text = 同意至.ToString("gg", CI_jaJP)
            同意至年.Text = 同意至.ToString("yy", CI_jaJP).TrimStart("0")
            同意至月.Text = 同意至.Month
            同意至日.Text = 同意至月末日
            '<<
        End If
    End Sub

    Private Sub 同意医師名_KeyDown(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 同意医師名.KeyDown
        Select Case e.KeyCode
            Case Keys.F1
                Btn_同意検索.PerformClick()
        End Select
    End Sub


    ''' <summary>
    ''' The handler is bound to both 同意書 and 診断書. It resets all three colours and then highlights
    ''' whichever option is checked, with その他 highlighted when neither of the other two is.
    ''' </summary>
    Private Sub Opt_同意書_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opt_同意書.CheckedChanged, Opt_診断書.CheckedChanged
        Opt_同意書.ForeColor = SystemColors.ControlText
        Opt_診断書.ForeColor = SystemColors.ControlText
        Opt_その他.ForeColor = SystemColors.ControlText
        If Opt_同意書.Checked = True Then
            Opt_同意書.ForeColor = Color.MediumBlue
        ElseIf Opt_診断書.Checked = True Then
            Opt_診断書.ForeColor = Color.MediumBlue
        Else
            Opt_その他.ForeColor = Color.MediumBlue
        End If
    End Sub

    Private Sub Chk_同意期間指定_CheckedChanged(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles Chk_同意期間指定.CheckedChanged
        If Sender.Checked = True Then
            Sender.ForeColor = Color.MediumBlue
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub


    ''' <summary>
    ''' 傷病名 lets several names be built up into one entry by choosing them one after another.
    ''' </summary>
    Private Sub 傷病名_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 傷病名.SelectedIndexChanged
        ' s傷病名 holds the last committed name. If it ends in 、, ・ or 。, the newly chosen name is
        ' appended and the joined text is added as a new item and selected. Selecting it raises
        ' this handler again, which does nothing because s傷病名 is empty until the selection is set.
        If Not String.IsNullOrEmpty(s傷病名) Then
            ' Mid$ with the string's length as the start takes the last character of the stored
            ' name.
            Dim s記号 As String = Mid$(s傷病名, Len(s傷病名), 1)
            If s記号 = "、" OrElse s記号 = "・" OrElse s記号 = "。" Then
                Dim s結合 As String = s傷病名 & 傷病名.Text
                s傷病名 = ""
                傷病名.Items.Add(s結合)
                ' FindStringExact returns the first exact match, so if the joined text was already
                ' in the list, that earlier item is the one selected.
                Dim Idx As Integer = 傷病名.FindStringExact(s結合)
                傷病名.SelectedIndex = Idx
                s傷病名 = s結合
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only a selection the user commits is recorded here. Selections made in code do not change
    ''' s傷病名 through this event.
    ''' </summary>
    Private Sub 傷病名_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 傷病名.SelectionChangeCommitted
        s傷病名 = 傷病名.Text
    End Sub

    Private Sub 傷病名_GotFocus(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles 傷病名.GotFocus
        ' The caret is placed after the existing text so that typing adds to it instead of
        ' replacing it.
        If Sender.Text.Length > 0 Then
            Sender.SelectionStart = Sender.Text.Length
        End If
    End Sub


    Private Sub 業務上外_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 業務上外.SelectedIndexChanged
        ' The free-text field is usable only at index 0. Load sets index 0, so the field starts
        ' out enabled.
        If 業務上外.SelectedIndex = 0 Then
            業務上その他.Enabled = True
        Else
            業務上その他.Enabled = False
        End If
    End Sub


    Private Sub レセプト摘要_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles レセプト摘要.Enter
        レセプト摘要.SelectionStart = 0
    End Sub

    Private Sub レセプト摘要_KeyDown(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles レセプト摘要.KeyDown
        Select Case e.KeyCode
            ' F4 switches the field between the label's height and レセ摘要Height. BringToFront lets
            ' the taller box overlap the controls below it.
            Case Keys.F4
                If レセプト摘要.Height = lbl_レセプト摘要.Height Then
                    レセプト摘要.Height = レセ摘要Height
                    レセプト摘要.BringToFront()
                Else
                    レセプト摘要.Height = lbl_レセプト摘要.Height
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Leaving the field always shrinks it back to the label's height if it was expanded.
    ''' </summary>
    Private Sub レセプト摘要_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles レセプト摘要.LostFocus
        If レセプト摘要.Height = レセ摘要Height Then
            レセプト摘要.Height = lbl_レセプト摘要.Height
        End If
    End Sub

    ''' <summary>
    ''' The caret is placed at the start of the text on entry, the same as in the レセプト摘要 field.
    ''' </summary>
    Private Sub 状態記入書_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 状態_必要な理由.Enter
        状態_必要な理由.SelectionStart = 0
    End Sub

End Class
