' Collects the insurance-card, insurer, welfare and address details for the patient open in 患者シート,
' and pre-fills the name, sex and birth date from that form when the relationship is 本人. Load
' wires shared Enter, TextChanged and KeyPress handlers onto the text boxes and fills the era and
' symbol lists through the shared Cmd and Rdr. Each reader is closed before that command runs
' again. Validated handlers look up names from the insurer, welfare and postal tables; search
' buttons open dialogs that return their pick through 検索結果CD. Navigation buttons copy header
' labels onto a sibling sheet, show it and hide this form rather than closing it.
Option Strict Off
Option Explicit On
Imports System.Globalization
Partial Public Class 保険証シート
	Inherits System.Windows.Forms.Form

    Private Sub 保険証シート_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        ' Pre-filling runs only while the form is not fully transparent. It copies from 患者シート only
        ' for 本人 and only while 氏名 is blank, so a name already typed is never overwritten.
        If Opacity <> 0 Then
            With 患者シート
                If .続柄.Text = "本人" AndAlso String.IsNullOrEmpty(氏名.Text.Trim) Then
                    氏名.Text = .患者名.Text
                    カナ.Text = .カナ.Text
                    ' Any state other than male on the patient sheet, including neither option
                    ' checked, is copied as female.
                    If .Opt_男性.Checked = True Then
                        Opt_男性.Checked = True
                    Else
                        Opt_女性.Checked = True
                    End If
                    ' When the patient sheet has no era selected, -1 is assigned instead of
                    ' copying Nothing.
                    If .年号.SelectedValue IsNot Nothing Then
                        年号.SelectedValue = .年号.SelectedValue
                    Else
                        年号.SelectedValue = -1
                    End If
                    年.Text = .年.Text
                    月.Text = .月.Text
                    日.Text = .日.Text
                End If
                ' Re-applies the shared Enter selection rule to whichever control holds focus when
                ' the form is activated.
                TextBox_Enter(Me.ActiveControl, Nothing)
            End With
        End If

    End Sub

    Private Sub 保険証シート_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Male is the default until the Activated pre-fill or the user changes it.
        Opt_男性.Checked = True
        lbl_当月度.Text = 患者シート.lbl_当月度.Text
        lbl_施術者名.Text = 患者シート.lbl_施術者名.Text

        ' Only direct children of the form and of GroupBoxまる福 are wired, and only TextBox
        ' instances. Controls nested deeper get no byte limit or select-on-enter behaviour.
        For Each c As Control In Me.Controls
            If TypeOf c Is TextBox Then
                AddHandler c.Enter, AddressOf TextBox_Enter
                AddHandler c.TextChanged, AddressOf TextBox_TextChanged
            End If
        Next
        ' 記号 is filled through Items, so it is not a TextBox and the loop skips it. Its handlers
        ' are added here by hand.
        AddHandler 記号.Enter, AddressOf TextBox_Enter
        AddHandler 記号.TextChanged, AddressOf TextBox_TextChanged
        For Each c As Control In GroupBoxまる福.Controls
            If TypeOf c Is TextBox Then
                AddHandler c.Enter, AddressOf TextBox_Enter
                AddHandler c.TextChanged, AddressOf TextBox_TextChanged
            End If
        Next
        ' The birth-date and qualification-date parts accept only digits, control keys and one
        ' decimal point.
        AddHandler 年.KeyPress, AddressOf TextBox_KeyPress
        AddHandler 月.KeyPress, AddressOf TextBox_KeyPress
        AddHandler 日.KeyPress, AddressOf TextBox_KeyPress
        AddHandler 資格年.KeyPress, AddressOf TextBox_KeyPress
        AddHandler 資格月.KeyPress, AddressOf TextBox_KeyPress
        AddHandler 資格日.KeyPress, AddressOf TextBox_KeyPress

        ' All eras in code order go into the typed table that backs 年号. AcceptChanges marks the
        ' rows unchanged, and SelectedIndex -1 leaves the box blank until Activated copies the
        ' patient's era.
        Cmd.CommandText = "SELECT * FROM [M_年号] ORDER BY 年号ｺｰﾄﾞ"
        Rdr = Cmd.ExecuteReader
        Do While Rdr.Read
            cmbDataSet.tbl被生年年号.Rows.Add(Rdr.Item("年号ｺｰﾄﾞ"), Rdr.Item("年号名").ToString)
        Loop
        Rdr.Close()
        cmbDataSet.tbl被生年年号.AcceptChanges()
        年号.DataSource = cmbDataSet.tbl被生年年号
        年号.DisplayMember = "年号名"
        年号.ValueMember = "年号ｺｰﾄﾞ"
        年号.SelectedIndex = -1
        ' The qualification era list holds names only, and only eras whose 使用FLG is above 0, in
        ' 使用FLG order. SelectedIndex = 0 at the end needs at least one such row.
        Cmd.CommandText = "SELECT * FROM [M_年号] WHERE 使用FLG>0 ORDER BY 使用FLG"
        Rdr = Cmd.ExecuteReader
        Do While Rdr.Read
            資格年号.Items.Add(Rdr.Item("年号名").ToString)
        Loop
        Rdr.Close()

        ' Rdr must already be closed here because Cmd is reused for every query.
        Cmd.CommandText = "SELECT * FROM [M_被保険者証記号] ORDER BY 被保険者証記号ｺｰﾄﾞ"
        Rdr = Cmd.ExecuteReader
        Do While Rdr.Read
            記号.Items.Add(Rdr.Item("被保険者証記号名").ToString)
        Loop
        Rdr.Close()
        資格年号.SelectedIndex = 0

    End Sub

    Private Sub 保険証シート_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Return moves focus to the next control in tab order, wrapping at the end, so Enter works
        ' like Tab.
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.Return
                e.Handled = True
                SelectNextControl(Me.ActiveControl, True, True, True, True)

            Case Keys.F4
                ' Alt+F4 is routed to the patient button, so the key combination returns to 患者シート.
                If e.Alt Then
                    e.Handled = True
                    Me.Btn_患者.PerformClick()
                End If

            ' Shift+F5, F6, F8, F9 and F10 are shortcuts for the five navigation and print
            ' buttons.
            Case Keys.F5
                If e.Shift Then
                    Me.Btn_患者.PerformClick()
                End If

            Case Keys.F6
                If e.Shift Then
                    Me.Btn_傷病.PerformClick()
                End If

            Case Keys.F8
                If e.Shift Then
                    Me.Btn_報告書.PerformClick()
                End If

            Case Keys.F9
                If e.Shift Then
                    Me.Btn_施術.PerformClick()
                End If

            Case Keys.F10
                If e.Shift Then
                    Me.Btn_印刷.PerformClick()
                End If

            ' Escape jumps back to the first field, the insurer number.
            Case Keys.Escape
                保険者番号.Focus()

        End Select

    End Sub

    Private Sub 保険証シート_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        ' Swallows the Enter character left over after KeyDown has moved focus, so it never
        ' reaches the focused control.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            e.Handled = True
        End If

    End Sub

    Private Sub 保険証シート_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        シート閉じる(Me, e, Btn_患者)
    End Sub

    Private Sub 保険証シート_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' The instance is disposed once it has closed, so it cannot be shown again after closing.
        Me.Dispose()

    End Sub

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        <System.Security.Permissions.SecurityPermission(System.Security.Permissions.SecurityAction.Demand, Flags:=System.Security.Permissions.SecurityPermissionFlag.UnmanagedCode)> Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            ' Adds class-style bit &H200 to whatever the base form requests. The getter demands
            ' unmanaged-code permission.
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property

    Private Sub GroupBox_Paint(Sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupBoxまる福.Paint

        ' Sender is late-bound under Option Strict Off. The flat 3D border is drawn around the
        ' group box's whole client area.
        Dim Rect As Rectangle = Sender.ClientRectangle
        ControlPaint.DrawBorder3D(e.Graphics, Rect, Border3DStyle.Flat, Border3DSide.Middle)
        Rect = Nothing

    End Sub

    Private Sub Btn_患者_Click(sender As Object, e As EventArgs) Handles Btn_患者.Click

        患者シート.Show()
        ' This form is hidden, not closed, so its entries survive going back to the patient sheet.
        Me.Hide()
        患者シート.患者名.Focus()

    End Sub

    Private Sub Btn_傷病_Click(sender As Object, e As EventArgs) Handles Btn_傷病.Click

        ' The receiving sheet gets the patient ID, name, insurance type and treatment type labels
        ' before it is shown.
        With F傷病シート
            .lbl_患者ID.Text = lbl_患者ID.Text
            .lbl_患者名.Text = lbl_患者名.Text
            .lbl_保険種別.Text = lbl_保険種別.Text
            .lbl_施術別.Text = lbl_施術別.Text
            .Show()
            Me.Hide()
            .発病年号.Focus()
        End With

    End Sub

    Private Sub Btn_報告書_Click(sender As Object, e As EventArgs) Handles Btn_報告書.Click

        With F報告書シート
            .lbl_患者ID.Text = lbl_患者ID.Text
            .lbl_患者名.Text = lbl_患者名.Text
            .lbl_保険種別.Text = lbl_保険種別.Text
            .lbl_施術別.Text = lbl_施術別.Text
            .Show()
            Me.Hide()
            .chk_交付.Focus()
        End With

    End Sub

    Private Sub Btn_施術_Click(sender As Object, e As EventArgs) Handles Btn_施術.Click

        ' If 施術シート設定 returns False, the treatment sheet is not opened.
        If 施術シート設定() = False Then
            Exit Sub
        End If
        With F施術シート
            .lbl_患者ID.Text = lbl_患者ID.Text
            .lbl_患者名.Text = lbl_患者名.Text
            .lbl_保険種別.Text = lbl_保険種別.Text
            ' Massage sets 施術別 to "0" and copies both body-part counts from the patient sheet.
            ' Otherwise it is "1" and the counts are cleared.
            If 患者シート.Opt_マッサージ.Checked = True Then
                .施術別.Text = "0"
                .マ部位数1.Text = 患者シート.マッサージ部位数.Text
                .マ部位数2.Text = 患者シート.マッサージ部位数2.Text
            Else
                .施術別.Text = "1"
                .マ部位数1.Text = ""
                .マ部位数2.Text = ""
            End If
            Dim wDate As Date
            ' Builds a string such as the era text plus "5年4月1日" from the injury sheet and parses
            ' it with CI_jaJP. If parsing fails, the first-visit fee checkbox keeps its current
            ' state.
            If Date.TryParse(F傷病シート.初療年号.Text & F傷病シート.初療年.Text.Trim & "年" & F傷病シート.初療月.Text.Trim & "月" & F傷病シート.初療日.Text.Trim & "日", CI_jaJP, DateTimeStyles.AssumeLocal, wDate) Then
                ' Only the year and month are compared with M月度. For example, 2023/04/18 against a
                ' 2023/04 billing month enables the fee; 2023/03/30 unchecks and disables it.
                If wDate.ToString("yyyy/MM") = Date.Parse(M月度).ToString("yyyy/MM") Then
                    .Chk_初検料.Enabled = True
                Else
                    .Chk_初検料.Checked = False
                    .Chk_初検料.Enabled = False
                End If
            End If
            .画面制御FLG.Text = "0"
            .Show()
            Me.Hide()
            .転帰.Focus()
        End With

    End Sub

    Private Sub Btn_印刷_Click(sender As Object, e As EventArgs) Handles Btn_印刷.Click

        ' Yes runs setup, the save error check and the save in that order, and any False aborts
        ' printing entirely. No skips saving but still prints.
        If MessageBox.Show("印刷する前に、この患者データを保存しますか？" & vbCrLf & _
          "（はい：保存、いいえ：保存しない）", "保存確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = _
          System.Windows.Forms.DialogResult.Yes Then
            If 施術シート設定() = False Then
                Exit Sub
            End If
            F施術シート.画面制御FLG.Text = "0"
            If データ保存エラーチェック() = False Then
                Exit Sub
            End If
            If データ保存() = False Then
                Exit Sub
            End If
        End If
        印刷シート設定()

        ' Unlike the other sheets, the print sheet is a fresh instance each time.
        Dim f印刷シート As New 印刷シート()
        f印刷シート.Show()
        Me.Hide()

    End Sub

    Private Sub Btn_保険者番号検索_Click(sender As Object, e As EventArgs) Handles Btn_保険者番号検索.Click

        ' Focus is set before the dialog so it returns to the number field. 検索結果CD is cleared so
        ' that a stale result from an earlier search is not taken as this dialog's pick.
        Me.保険者番号.Focus()
        検索結果CD = ""
        ' Insurance type index 0 uses the 後期高齢者 insurer dialog and table. Every other index uses
        ' the general ones.
        If 患者シート.保険種別.SelectedIndex = 0 Then
            Using f As New M保険者番号後高Dialog
                f.ShowDialog(Me)
                f.Dispose()
            End Using
        Else
            Using f As New M保険者番号Dialog
                f.ShowDialog(Me)
                f.Dispose()
            End Using
        End If
        Application.DoEvents()
        ' Assigning Text clears Modified, so Modified is set back to True to make Validated look
        ' up the insurer name for the chosen number.
        If Not String.IsNullOrEmpty(検索結果CD.Trim) Then
            保険者番号.Text = 検索結果CD
            保険者番号.Modified = True
            保険者名.Focus()
        Else
            保険者番号.SelectAll()
        End If

    End Sub

    Private Sub Btn_まる福検索_Click(sender As Object, e As EventArgs) Handles Btn_まる福検索.Click

        Me.福祉番号.Focus()
        検索結果CD = ""
        ' Works like the insurer search, returning a welfare number through 検索結果CD and moving on
        ' to 市町村名.
        Using f As New M福祉番号Dialog
            f.ShowDialog(Me)
            f.Dispose()
        End Using
        Application.DoEvents()
        If Not String.IsNullOrEmpty(検索結果CD.Trim) Then
            福祉番号.Text = 検索結果CD
            福祉番号.Modified = True
            市町村名.Focus()
        Else
            福祉番号.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' F1 in the number field opens the matching search dialog.
    ''' </summary>
    Private Sub 保険者番号_KeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 保険者番号.KeyDown

        Select Case e.KeyCode
            Case Keys.F1
                Me.Btn_保険者番号検索.PerformClick()
        End Select

    End Sub

    Private Sub 保険者番号_Validated(sender As Object, e As EventArgs) Handles 保険者番号.Validated

        If String.IsNullOrEmpty(保険者番号.Text) Then
            Exit Sub
        End If
        ' The lookup is skipped when the number is unchanged and a name is already present, so
        ' hand-edited names are kept.
        If 保険者番号.Modified = False AndAlso Not String.IsNullOrEmpty(保険者名.Text.Trim) Then
            Exit Sub
        End If
        If 患者シート.保険種別.SelectedIndex = 0 Then
            ' Single quotes are doubled before the number is spliced into the query. The table
            ' matches the insurance-type choice made in the search button.
            Cmd.CommandText = "SELECT * FROM [M_保険者番号（後期高齢者）] WHERE 保険者番号='" & Replace(保険者番号.Text.Trim, "'", "''") & "'"
        Else
            Cmd.CommandText = "SELECT * FROM [M_保険者番号] WHERE 保険者番号='" & Replace(保険者番号.Text.Trim, "'", "''") & "'"
        End If
        Rdr = Cmd.ExecuteReader
        ' Only the first matching row is used. When nothing matches, the previous name and address
        ' stay as they were.
        If Rdr.HasRows Then
            Rdr.Read()
            保険者名.Text = Rdr.Item("保険者名").ToString
            所在地.Text = Rdr.Item("所在地").ToString
            If 患者シート.保険種別.SelectedIndex = 0 Then
                後高_市町村名.Text = Rdr.Item("市町村名").ToString
            Else
                後高_市町村名.Text = ""
            End If
        End If
        Rdr.Close()
        保険者番号.Modified = False

    End Sub

    Private Sub 福祉番号_KeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 福祉番号.KeyDown

        Select Case e.KeyCode
            Case Keys.F1
                Me.Btn_まる福検索.PerformClick()
        End Select

    End Sub

    Private Sub 福祉番号_Validated(sender As Object, e As EventArgs) Handles 福祉番号.Validated

        If String.IsNullOrEmpty(福祉番号.Text) Then
            Exit Sub
        End If
        If 福祉番号.Modified = False AndAlso Not String.IsNullOrEmpty(市町村名.Text.Trim) Then
            Exit Sub
        End If
        ' ExecuteScalar gives Nothing when no row matches, and Convert.ToString turns that into an
        ' empty string, so 市町村名 is cleared.
        Cmd.CommandText = "SELECT 市町村名 FROM [M_福祉番号] WHERE 福祉番号='" & Replace(福祉番号.Text.Trim, "'", "''") & "'"
        市町村名.Text = Convert.ToString(Cmd.ExecuteScalar)
        福祉番号.Modified = False

    End Sub

    ''' <summary>
    ''' F1 in either postal-code box opens the postal search for that address block.
    ''' </summary>
    Private Sub 郵便番号_KeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 郵便番号.KeyDown

        Select Case e.KeyCode
            Case Keys.F1
                Me.Btn_郵便番号.PerformClick()
        End Select

    End Sub

    Private Sub 患者_郵便番号_KeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 患者_郵便番号.KeyDown

        Select Case e.KeyCode
            Case Keys.F1
                Me.Btn_患者_郵便番号.PerformClick()
        End Select

    End Sub

    Private Sub 郵便番号_Validated(ByVal Sender As Object, ByVal e As System.EventArgs) Handles 郵便番号.Validated, 患者_郵便番号.Validated

        Dim wZip, wJusho, wJushoKana
        ' One handler serves both the insurance-holder and the patient address blocks, picking the
        ' three controls by the sender's name.
        If Sender.Name = "郵便番号" Then
            wZip = Me.郵便番号
            wJusho = Me.住所
            wJushoKana = Me.住所カナ
        Else
            wZip = Me.患者_郵便番号
            wJusho = Me.患者_住所
            wJushoKana = Me.患者_住所カナ
        End If
        If String.IsNullOrEmpty(wZip.Text) Then
            Exit Sub
        End If
        ' A lookup runs only when the code is exactly 8 characters, such as "123-4567", and either
        ' it was edited or the address is empty. It uses CmdZ, not Cmd.
        If Len(wZip.Text) = 8 Then
            If wZip.Modified = True OrElse String.IsNullOrEmpty(wJusho.Text.Trim) Then
                CmdZ.CommandText = "SELECT * FROM [M_郵便番号] WHERE 郵便番号='" & Replace(wZip.Text.Trim, "'", "''") & "'"
                Rdr = CmdZ.ExecuteReader
                If Rdr.HasRows Then
                    Rdr.Read()
                    wJusho.Text = Rdr.Item("住所").ToString
                    wJushoKana.Text = Rdr.Item("住所ﾌﾘｶﾞﾅ").ToString
                End If
                Rdr.Close()
                wZip.Modified = False
            End If
        End If

    End Sub

    Private Sub Btn_被郵便番号_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles Btn_郵便番号.Click, Btn_患者_郵便番号.Click

        Dim wZip, wJusho, wJushoKana
        ' Chooses the same control trio as the Validated handler, keyed on the button name.
        If Sender.Name = "Btn_郵便番号" Then
            wZip = Me.郵便番号
            wJusho = Me.住所
            wJushoKana = Me.住所カナ
        Else
            wZip = Me.患者_郵便番号
            wJusho = Me.患者_住所
            wJushoKana = Me.患者_住所カナ
        End If
        wZip.Focus()
        検索結果CD = ""
        検索結果名 = ""
        検索結果名ｶﾅ = ""
        Using f As New M郵便番号Dialog
            f.ShowDialog(Me)
            f.Dispose()
        End Using
        Application.DoEvents()
        If Not String.IsNullOrEmpty(検索結果CD.Trim) Then
            ' Unlike the insurer search, Modified is not set here. Because the address is now
            ' filled, Validated will not look it up again.
            wZip.Text = 検索結果CD
            wJusho.Text = 検索結果名
            wJushoKana.Text = 検索結果名ｶﾅ
            wJusho.Focus()
        Else
            wZip.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' Only 男性 is handled because the paired radio buttons change together, so this fires on every
    ''' switch and recolours both.
    ''' </summary>
    Private Sub Opt_性別_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Opt_男性.CheckedChanged

        If Opt_男性.Checked = True Then
            Opt_男性.ForeColor = System.Drawing.Color.MediumBlue
            Opt_女性.ForeColor = SystemColors.ControlText
        Else
            Opt_男性.ForeColor = SystemColors.ControlText
            Opt_女性.ForeColor = System.Drawing.Color.MediumBlue
        End If

    End Sub

    Private Sub 記号_GotFocus(ByVal Sender As Object, ByVal e As System.EventArgs) Handles 記号.GotFocus

        ' Puts the caret after the existing text instead of selecting it.
        If Sender.Text.Length > 0 Then
            Sender.SelectionStart = Sender.Text.Length
        End If

    End Sub

    Private Sub TextBox_Enter(ByVal Sender As Object, ByVal e As System.EventArgs)

        ' The exact type check excludes the 記号 combo box and any TextBox subclass. Fields with IME
        ' disabled select all for overwriting; the others put the caret at the end.
        If Sender.GetType Is GetType(TextBox) Then
            If Sender.IMEMode = Windows.Forms.ImeMode.Disable Then
                Sender.SelectAll()
            Else
                Sender.SelectionStart = Sender.Text.Length
            End If
        End If

    End Sub

    Private Sub TextBox_TextChanged(ByVal Sender As Object, ByVal e As System.EventArgs)

        ' The byte limit applies only when MaxLength is 0 or less. Fields with a character limit
        ' are left to MaxLength.
        If Not Sender.MaxLength > 0 Then

            Dim wL, byteCount As Integer
            Select Case Sender.Name
                Case "記号"
                    wL = 10
                Case "受給者番号"
                    wL = 11
                Case "番号", "氏名", "カナ", "後高_市町村名"
                    wL = 20
                Case "市町村名"
                    wL = 30
                Case "保険者名", "事業所名称"
                    wL = 50
                Case "所在地", "事業所所在地", "住所", "住所カナ", "患者_住所", "患者_住所カナ"
                    wL = 80
                Case Else
                    wL = 50
            End Select
            ' Length is measured in code page 932 bytes. For 記号 (10 bytes), six two-byte
            ' characters (12 bytes) are cut to the first five (10 bytes).
            byteCount = System.Text.Encoding.GetEncoding(932).GetByteCount(Sender.Text)
            If wL < byteCount Then
                Dim wText As String = ""
                For Each ch As Char In CStr(Sender.Text)
                    If System.Text.Encoding.GetEncoding(932).GetByteCount(wText & ch) > wL Then Exit For
                    wText &= ch
                Next
                ' Setting Text raises TextChanged again, but the trimmed text is within the limit
                ' so it stops there. The caret index wL counts bytes, so with multibyte text it
                ' falls at or past the end.
                Sender.Text = wText
                Sender.SelectionStart = wL
            End If

        End If

    End Sub

    Private Sub TextBox_KeyPress(sender As Object, e As KeyPressEventArgs)

        ' A point as the first character or as a second point is refused. Letters are refused too,
        ' so "12" followed by 'a' stays "12", while Backspace still works.
        If DirectCast(sender, TextBox).Text = String.Empty AndAlso e.KeyChar = "."c Then
            e.Handled = True
        ElseIf DirectCast(sender, TextBox).Text.Contains(".") AndAlso e.KeyChar = "."c Then
            e.Handled = True
        ElseIf Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) AndAlso e.KeyChar <> "."c Then
            e.Handled = True
        End If

    End Sub

End Class
