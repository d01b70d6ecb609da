' Builds a month calendar of treatment inputs when the form loads and handles moving between this
' sheet and its sibling sheets. Load reads the M月度 date and lays out one cell per day of that
' month in a seven-column grid, starting at the date's weekday column. Each cell holds a day
' label, three toggle buttons, a one-character number box, a dropdown, a visit toggle and a hidden
' flag label, stored in the Ctrl_ arrays at index day-1. The per-day handlers are attached and the
' input controls start hidden. Form key handlers turn Enter into focus movement and Shift+F-keys
' into navigation button clicks, and each navigation button copies patient labels into the target
' form, shows it and then hides this one.
Option Explicit On
Imports System.Data.OleDb
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class 施術シート
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can bind to them; Btn_保険証 is clicked both
    ''' directly and through Shift+F7.
    ''' </summary>
    Public WithEvents Btn_保険証 As System.Windows.Forms.Button
    Public WithEvents KH訪問 As System.Windows.Forms.CheckBox
    Public WithEvents KH前患家名 As System.Windows.Forms.ComboBox
    Public WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Public WithEvents KH施術なし As System.Windows.Forms.CheckBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents HK訪問色1 As System.Windows.Forms.Label
    Public WithEvents HK訪問色2 As System.Windows.Forms.Label
    Public WithEvents HK訪問色3 As System.Windows.Forms.Label
    Public WithEvents HK訪問色4 As System.Windows.Forms.Label

    Private Sub 施術シート_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' While the form is fully transparent, activation does nothing: the grid is not reloaded
        ' and the height and caption below are not reset.
        If Me.Opacity = 0 Then
            Exit Sub
        End If

        '往療データグリッド表示
        Call 往療DataGridView表示()

        ' The height is reset on every activation to a fixed 112 pixels and is not multiplied by
        ' aScale率, unlike the sizes set in Load.
        DataGridView.Height = 112 * 1

        Btn_拡大表示.Text = "拡大" & vbCrLf & "表示"

    End Sub

    ''' <summary>
    ''' The month and practitioner labels take their text from 患者シート's labels, so that form's values
    ''' must be set before this one loads.
    ''' </summary>
    Private Sub 施術シート_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbl_当月度.Text = 患者シート.lbl_当月度.Text
        lbl_施術者名.Text = 患者シート.lbl_施術者名.Text

        'ローカル画面のサイズ保持

        aScale率 = Me.AutoScaleDimensions.Height / 96

        ' aScale率 is the design height in AutoScaleDimensions divided by 96, so a 120 design gives
        ' 1.25 and a 24-pixel header becomes 30; only the first five columns are widened, so the
        ' grid needs at least five.
        With DataGridView

            .ColumnHeadersHeight *= aScale率
            .RowTemplate.Height *= aScale率
            .RowHeadersWidth *= aScale率
            For i As Integer = 0 To 4
                .Columns(i).Width *= aScale率
            Next i

        End With

        ' Set on the row template, so only rows created after this point get the shared selection
        ' colours.
        With DataGridView.RowTemplate.DefaultCellStyle
            .SelectionBackColor = Module_ALL.選択BackColor
            .SelectionForeColor = Module_ALL.選択ForeColor
        End With

        ' Weekday with vbSunday gives 1 for Sunday, so wWeek0 runs 0 (Sunday) to 6 (Saturday); a
        ' Wednesday yields 3, which means three filler cells and day 1 in column 3.
        Dim wWeek0 As Short = CType(Weekday(DateTime.Parse(M月度), vbSunday), Short) - 1
        ' w末日 is the length of M月度's month (28 to 31) and sizes every per-day array below.
        w末日 = DateTime.DaysInMonth(CType(DateTime.Parse(M月度).Year, Integer), CType(DateTime.Parse(M月度).Month, Integer))

        Dim cntY As Short = 0
        ' Starting the column counter at wWeek0 places the first day under its weekday; cntY
        ' counts the week rows already filled.
        Dim cntX As Short = wWeek0
        Dim locY As Short = 0
        Dim locX As Short = 0

        Dim startX As Short = CType(KH日.Location.X * aScale率, Short)
        Dim startY As Short = CType(KH日.Location.Y * aScale率, Short)
        ' Each day takes six consecutive tab indexes (A, B, C, number box, dropdown, visit), so
        ' the counter advances by 6 per day.
        Dim findidx As Short = 7   ' Tabindex=7からスタート

        Me.SuspendLayout()

        '日付が入る月初の曜日まで'前月分表示
        If cntX > 0 Then
            ' Blank bordered labels fill the first row before day 1, 139 scaled pixels apart; they
            ' are not kept in any array.
            For i As Integer = 0 To cntX - 1
                '前月末配置(*****)
                Dim wLabel As New Label
                wLabel.Name = "wLabel" + i.ToString
                wLabel.Location = New Point(startX + 139 * aScale率 * i, startY)
                wLabel.Size = KH日.Size
                wLabel.BorderStyle = BorderStyle.FixedSingle
                wLabel.BackColor = SystemColors.Control
                Me.Controls.Add(wLabel)
            Next
        End If

        '日数分配置
        ReDim Ctrl_日(0 To w末日 - 1)
        ' Every per-day array has w末日 entries, so index i always belongs to day i+1, and each
        ' control's Tag holds that same index.
        ReDim Ctrl_施術A(0 To w末日 - 1)
        ReDim Ctrl_施術B(0 To w末日 - 1)
        ReDim Ctrl_施術C(0 To w末日 - 1)
        ReDim Ctrl_訪問(0 To w末日 - 1)
        ReDim Ctrl_前患家名(0 To w末日 - 1)
        ReDim Ctrl_施術者番号(0 To w末日 - 1)
        ReDim Ctrl_施術FLG(0 To w末日 - 1)
        Dim 施術間隔 As Integer
        For i As Integer = 0 To w末日 - 1

            Ctrl_日(i) = New Label
            Ctrl_施術A(i) = New CheckBox
            Ctrl_施術B(i) = New CheckBox
            Ctrl_施術C(i) = New CheckBox
            Ctrl_訪問(i) = New CheckBox
            Ctrl_前患家名(i) = New ComboBox
            Ctrl_施術者番号(i) = New TextBox
            Ctrl_施術FLG(i) = New Label

            ' After column 6 the cell wraps to a new row; a month starting on Saturday puts day 1
            ' at column 6 and day 2 at row 1, column 0.
            If cntX >= 7 Then
                cntX = 0
                cntY = cntY + 1
            End If

            '表示位置算出
            locY = (KH日.Size.Height - 1) * aScale率 * cntY
            ' Each step is the template size minus one, so neighbouring bordered cells share a
            ' one-pixel edge.
            locX = (KH日.Size.Width - 1) * aScale率 * cntX

            '日付
            Ctrl_日(i).Name = "日" & String.Format("{0:D2}", i)
            Ctrl_日(i).Location = New Point(startX + locX, startY + locY)
            Ctrl_日(i).Size = KH日.Size
            Ctrl_日(i).BorderStyle = BorderStyle.FixedSingle
            Ctrl_日(i).BackColor = SystemColors.Window
            Ctrl_日(i).Text = (i + 1).ToString
            Ctrl_日(i).Font = KH日.Font
            ' Column 0 is Sunday, whose day numbers are drawn in maroon.
            If cntX = 0 Then
                Ctrl_日(i).ForeColor = Color.Maroon
            Else
                Ctrl_日(i).ForeColor = SystemColors.WindowText
            End If

            '施術
            施術間隔 = KH施術.Location.X
            'Ａ
            Ctrl_施術A(i).Name = "施術A" & String.Format("{0:D2}", i)
            Ctrl_施術A(i).Tag = i
            Ctrl_施術A(i).Appearance = Appearance.Button
            Ctrl_施術A(i).FlatStyle = FlatStyle.Standard
            ' The A, B and C buttons sit at the cell offset plus KH施術's own scaled X, not startX;
            ' 施術間隔 steps by the template width minus one between them, so they overlap by one
            ' pixel, and by the full width before the number box.
            Ctrl_施術A(i).Location = New Point((locX + 施術間隔 * aScale率), (startY + locY + 2 * aScale率))
            Ctrl_施術A(i).Size = KH施術.Size
            Ctrl_施術A(i).Font = KH施術.Font
            Ctrl_施術A(i).BackColor = SystemColors.Control
            Ctrl_施術A(i).ForeColor = SystemColors.ControlText
            Ctrl_施術A(i).TextAlign = ContentAlignment.MiddleCenter
            Ctrl_施術A(i).TabIndex = findidx
            施術間隔 += KH施術.Size.Width - 1
            'Ｂ
            Ctrl_施術B(i).Name = "施術B" & String.Format("{0:D2}", i)
            Ctrl_施術B(i).Tag = i
            Ctrl_施術B(i).Appearance = Appearance.Button
            Ctrl_施術B(i).FlatStyle = FlatStyle.Standard
            Ctrl_施術B(i).Location = New Point((locX + 施術間隔 * aScale率), (startY + locY + 2 * aScale率))
            Ctrl_施術B(i).Size = KH施術.Size
            Ctrl_施術B(i).Font = KH施術.Font
            Ctrl_施術B(i).BackColor = SystemColors.Control
            Ctrl_施術B(i).ForeColor = SystemColors.ControlText
            Ctrl_施術B(i).TextAlign = ContentAlignment.MiddleCenter
            Ctrl_施術B(i).TabIndex = findidx + 1
            施術間隔 += KH施術.Size.Width - 1
            'Ｃ
            Ctrl_施術C(i).Name = "施術C" & String.Format("{0:D2}", i)
            Ctrl_施術C(i).Tag = i
            Ctrl_施術C(i).Appearance = Appearance.Button
            Ctrl_施術C(i).FlatStyle = FlatStyle.Standard
            Ctrl_施術C(i).Location = New Point((locX + 施術間隔 * aScale率), (startY + locY + 2 * aScale率))
            Ctrl_施術C(i).Size = KH施術.Size
            Ctrl_施術C(i).Font = KH施術.Font
            Ctrl_施術C(i).BackColor = SystemColors.Control
            Ctrl_施術C(i).ForeColor = SystemColors.ControlText
            Ctrl_施術C(i).TextAlign = ContentAlignment.MiddleCenter
            Ctrl_施術C(i).TabIndex = findidx + 2
            施術間隔 += KH施術.Size.Width
            '施術者番号
            Ctrl_施術者番号(i).Name = "施術者番号" & String.Format("{0:D2}", i)
            Ctrl_施術者番号(i).Tag = i
            Ctrl_施術者番号(i).AutoSize = False
            Ctrl_施術者番号(i).BorderStyle = BorderStyle.FixedSingle
            Ctrl_施術者番号(i).ImeMode = ImeMode.Disable
            Ctrl_施術者番号(i).Font = KH施術者番号.Font
            Ctrl_施術者番号(i).Size = KH施術者番号.Size
            ' One character with the IME disabled; the loop at the end of Load also gives this box
            ' the TextBox_KeyPress handler because its ImeMode is Disable.
            Ctrl_施術者番号(i).MaxLength = 1
            Ctrl_施術者番号(i).TextAlign = HorizontalAlignment.Center
            Ctrl_施術者番号(i).Location = New Point((locX + 施術間隔 * aScale率), (startY + locY + 4 * aScale率))
            Ctrl_施術者番号(i).TabIndex = findidx + 3

            '前患者、訪問
            施術間隔 = KH前患家名.Location.X
            ' The dropdown and visit rows take their Y from KH前患家名 and add locY without startY, so
            ' their vertical position follows that template rather than the day label.
            Dim visitLocY As Integer = KH前患家名.Location.Y
            '前患家名
            Ctrl_前患家名(i).Name = "前患家名" & String.Format("{0:D2}", i)
            Ctrl_前患家名(i).Tag = i
            Ctrl_前患家名(i).Location = New Point((locX + 施術間隔 * aScale率), (locY + visitLocY * aScale率))
            Ctrl_前患家名(i).Font = KH前患家名.Font
            Ctrl_前患家名(i).DropDownStyle = ComboBoxStyle.DropDownList
            ' The drop-down list width stays 120 pixels at every scale, while the box width copies
            ' the template.
            Ctrl_前患家名(i).DropDownWidth = 120
            Ctrl_前患家名(i).Width = KH前患家名.Width
            Ctrl_前患家名(i).TabIndex = findidx + 4
            施術間隔 += Ctrl_前患家名(i).Width
            ' The visit toggle is placed 2 units higher than the dropdown, and the offset is then
            ' scaled.
            visitLocY -= 2
            '訪問
            Ctrl_訪問(i).Name = "訪問" & String.Format("{0:D2}", i)
            Ctrl_訪問(i).Tag = i
            Ctrl_訪問(i).Appearance = Appearance.Button
            Ctrl_訪問(i).FlatStyle = FlatStyle.Standard
            Ctrl_訪問(i).Location = New Point((locX + 施術間隔 * aScale率), (locY + visitLocY * aScale率))
            Ctrl_訪問(i).Size = KH訪問.Size
            Ctrl_訪問(i).Font = KH訪問.Font
            Ctrl_訪問(i).BackColor = SystemColors.Control
            Ctrl_訪問(i).ForeColor = SystemColors.ControlText
            Ctrl_訪問(i).Text = "訪問"
            Ctrl_訪問(i).TextAlign = ContentAlignment.MiddleCenter
            Ctrl_訪問(i).AutoCheck = False          '自動でチェックが入らないように
            Ctrl_訪問(i).TabIndex = findidx + 5

            '施術FLG
            Ctrl_施術FLG(i).Name = "施術FLG" & String.Format("{0:D2}", i)
            Ctrl_施術FLG(i).Tag = i
            ' The flag label shares the day label's position and size source, starts as "0" and
            ' stays hidden.
            Ctrl_施術FLG(i).Location = New Point(startX + locX, startY + locY)
            Ctrl_施術FLG(i).Size = 施術FLG.Size
            Ctrl_施術FLG(i).BorderStyle = BorderStyle.FixedSingle
            Ctrl_施術FLG(i).Text = "0"
            Ctrl_施術FLG(i).Visible = False

            '描画
            Me.Controls.Add(Ctrl_日(i))
            Me.Controls.Add(Ctrl_施術A(i))
            Me.Controls.Add(Ctrl_施術B(i))
            Me.Controls.Add(Ctrl_施術C(i))
            Me.Controls.Add(Ctrl_訪問(i))
            Me.Controls.Add(Ctrl_前患家名(i))
            Me.Controls.Add(Ctrl_施術者番号(i))
            Me.Controls.Add(Ctrl_施術FLG(i))

            'ハンドラ
            '   (最後で追加にしないと行時点？で呼ばれる)
            'チェック（月日）(背景色
            AddHandler Ctrl_施術A(i).CheckedChanged, AddressOf 施術A_CheckedChanged
            'チェック（月日）(背景色
            AddHandler Ctrl_施術B(i).CheckedChanged, AddressOf 施術B_CheckedChanged
            'チェック（月日）(背景色
            AddHandler Ctrl_施術C(i).CheckedChanged, AddressOf 施術C_CheckedChanged
            'クリック(フラグ有効)
            AddHandler Ctrl_訪問(i).Click, AddressOf 訪問_Click
            'クリック(背景色変更)、フラグ有効
            AddHandler Ctrl_訪問(i).CheckedChanged, AddressOf 訪問_CheckedChanged
            '表示(前患家クリア)
            AddHandler Ctrl_訪問(i).VisibleChanged, AddressOf 訪問_VisibleChanged
            '新患家名入力(訪問ON前患者）
            AddHandler Ctrl_前患家名(i).SelectedIndexChanged, AddressOf 前患家名_SelectedIndexChanged
            'F3新万人新規
            AddHandler Ctrl_前患家名(i).KeyDown, AddressOf 前患家名_KeyDown

            '次桁
            cntX += 1
            findidx += 6
        Next

        ' The day labels go behind the day's inputs (adding them again does this on .NET, not on Mono).
        Array.ForEach(Ctrl_日, Sub(c) c.SendToBack())

        ' cntY reaches 5 only when the days fill a sixth row: a 31-day month starting Friday puts
        ' day 31 at position 5+30=35, which is row 5. The notes box then shrinks to 108 scaled
        ' pixels and moves down by 42 to make room.
        If cntY = 5 Then
            経過所見.Height = 150 * aScale率 - 42 * aScale率
            経過所見.Top = 538 * aScale率 + 42 * aScale率

            ' The label copies the box's height and top so it stays aligned, and the caption label
            ' sits directly above it.
            lbl_経過所見.Height = 経過所見.Height
            lbl_経過所見.Top = 経過所見.Top

            lbl_経過所見説明.Top = 経過所見.Top - lbl_経過所見説明.Height

        End If
        '施術No.のTabindex
        経過所見.TabIndex = findidx
        ' Tab order continues after the last day's six indexes: first the notes box, then the
        ' reset button.
        Btn_リセット.TabIndex = findidx + 1

        Me.ResumeLayout()

        ' Only the day labels and filler labels stay visible after Load; hiding the visit toggles
        ' here does not raise the VisibleChanged handler, because the controls have not been shown
        ' yet.
        For i As Integer = 0 To w末日 - 1
            Ctrl_施術A(i).Visible = False
            Ctrl_施術B(i).Visible = False
            Ctrl_施術C(i).Visible = False
            Ctrl_訪問(i).Visible = False
            Ctrl_前患家名(i).Visible = False
            Ctrl_施術者番号(i).Visible = False
        Next

        ' The twelve entries start at M月度's month, with index 0 selected; the "ggy" format with
        ' CI_jaJP produces era name and era year, followed by 年, the month and 月分.
        Dim キー月 As Date
        '集計月度 = 1年分
        For i As Integer = 0 To 11
            キー月 = DateTime.Parse(M月度).AddMonths(i)
            集計月度.Items.Add(キー月.ToString("ggy", CI_jaJP) & "年" & キー月.Month & "月分")
        Next
        集計月度.SelectedIndex = 0

        転帰.SelectedIndex = 0

        'グリッドソート機能を停止
        For Each wDataGridViewColumn As DataGridViewColumn In DataGridView.Columns
            ' Sorting is turned off on every column, so clicking a header never reorders the rows.
            wDataGridViewColumn.SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        ' Only controls directly in Me.Controls are visited, which includes the per-day number
        ' boxes added above; text boxes inside containers get neither handler.
        For Each 値 As Control In Me.Controls
            If TypeOf 値 Is TextBox Then
                AddHandler 値.Enter, AddressOf TextBox_Enter
                If 値.ImeMode = ImeMode.Disable Then
                    AddHandler 値.KeyPress, AddressOf TextBox_KeyPress
                End If
            End If
        Next

    End Sub

    Private Sub 施術シート_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'ファンクションキーキー操作
        Select Case e.KeyCode

            Case Keys.Return
                ' Enter moves focus forward through tab stops, including nested ones, wrapping at
                ' the end, except in レセプト患家名 or when Ctrl is held.
                If Me.ActiveControl.Name.ToString <> "レセプト患家名" AndAlso (e.Modifiers And Keys.Control) <> Keys.Control Then
                    e.Handled = True
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    Exit Sub
                End If

            Case Keys.F4
                ' Alt+F4 is marked handled and clicks the patient button.
                If e.Alt = True Then
                    e.Handled = True
                    Btn_患者.PerformClick()
                End If

            Case Keys.F5
                'Shift F5 患者シート
                If e.Shift = True Then
                    Btn_患者.PerformClick()
                    Exit Sub
                End If

            Case Keys.F6
                'Shift F6 傷病シート
                If e.Shift = True Then
                    Btn_傷病.PerformClick()
                    Exit Sub
                End If

            Case Keys.F7
                'Shift F7 保険証シート
                If e.Shift = True Then
                    Btn_保険証.PerformClick()
                    Exit Sub
                End If

            Case Keys.F8
                'Shift F8
                If e.Shift = True Then
                    Btn_報告書.PerformClick()
                    Exit Sub
                End If

            ' Nothing is bound to F9.
            Case Keys.F9
                'Shift F9　往診料

            Case Keys.F10
                'Shift F10　印刷
                If e.Shift = True Then
                    Btn_印刷.PerformClick()
                    Exit Sub
                End If

            ' Escape moves focus to 転帰 from any control other than レセプト患家名.
            Case Keys.Escape
                'レセプト患家名以外でESCAPEキーを入力した場合

                'データグリッドは、カーソル移動させない
                If Not Me.ActiveControl.Name.ToString = "レセプト患家名" Then    'モード変更へ
                    転帰.Focus()
                End If

        End Select

    End Sub

    Private Sub 施術シート_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        'キー押下時処理

        'KH所見以外は、Ctrl＋イベント発生キーを阻止
        If Me.ActiveControl IsNot 経過所見 Then
            ' The check is for Ctrl alone, so key characters typed with Ctrl+Shift or Ctrl+Alt are
            ' not blocked.
            If Control.ModifierKeys = Keys.Control Then
                e.Handled = True
                Exit Sub
            End If
        End If

        'イベント発生キー
        Select Case e.KeyChar
            ' The Enter character is swallowed here, since KeyDown already turned the Enter key
            ' into focus movement.
            Case ChrW(Keys.Return)
                e.Handled = True

        End Select

    End Sub

    ''' <summary>
    ''' Closing is delegated to シート閉じる, which receives this form, the event args and the patient
    ''' button.
    ''' </summary>
    Private Sub 施術シート_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        シート閉じる(Me, e, Btn_患者)
    End Sub

    Private Sub 施術シート_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'インスタンスを破棄する

        MyBase.Dispose()
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        <System.Security.Permissions.SecurityPermission(System.Security.Permissions.SecurityAction.Demand, Flags:=System.Security.Permissions.SecurityPermissionFlag.UnmanagedCode)> Get
            Dim Temp As CreateParams = MyBase.CreateParams
            ' ORs 0x200 into the window class style that is requested when the handle is created.
            Temp.ClassStyle = Temp.ClassStyle Or &H200
            Return Temp
        End Get
    End Property

    ''' <summary>
    ''' The patient sheet is shown before this form is hidden, and focus is set afterwards because a
    ''' control cannot take focus while its form is not visible.
    ''' </summary>
    Private Sub Btn_患者_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_患者.Click
        '患者画面へ

        患者シート.Show()
        Me.Hide()
        患者シート.患者名.Focus()

    End Sub

    Private Sub Btn_傷病_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_傷病.Click
        '傷病シートへ

        '本来の引き継ぎ先に変更
        With F傷病シート
            ' The receiving sheet gets the ID, name and insurance type from this form's labels,
            ' and マ or 鍼 depending on the massage option in 患者シート.
            .lbl_患者ID.Text = Me.lbl_患者ID.Text
            .lbl_患者名.Text = Me.lbl_患者名.Text
            .lbl_保険種別.Text = Me.lbl_保険種別.Text
            .lbl_施術別.Text = IIf(患者シート.Opt_マッサージ.Checked, "マ", "鍼")

            .Show()

            Me.Hide()

            .発病年号.Focus()
        End With

    End Sub

    Private Sub Btn_保険証_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_保険証.Click
        '保険証シートへ

        '本来の引き継ぎ先に変更
        With F保険証シート
            ' Besides the fields passed to the injury sheet, the relationship and まる福 text come
            ' straight from 患者シート.
            .lbl_患者ID.Text = Me.lbl_患者ID.Text
            .lbl_患者名.Text = Me.lbl_患者名.Text
            .lbl_保険種別.Text = Me.lbl_保険種別.Text
            .lbl_施術別.Text = IIf(患者シート.Opt_マッサージ.Checked, "マ", "鍼")
            .lbl_続柄.Text = 患者シート.続柄.Text
            .lbl_まる福.Text = 患者シート.まる福.Text

            '保険者番号
            If 患者シート.保険種別.SelectedIndex = 0 Then
                .後高_市町村名.Enabled = True
            Else
                .後高_市町村名.Enabled = False
            End If

            'まる福船
            If 患者シート.まる福.SelectedIndex = 0 Then
                .GroupBoxまる福.Enabled = False
            Else
                .GroupBoxまる福.Enabled = True
            End If

            .Show()

            Me.Hide()

            ' Focus is set after Show and Hide so that it lands in the now-visible insurer number
            ' box.
            .保険者番号.Focus()
        End With
    End Sub

End Class
