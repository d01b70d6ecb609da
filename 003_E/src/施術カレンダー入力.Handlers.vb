' Builds and runs a one-month treatment calendar entry screen. Load sets the grid's selection
' colors and scales it for DPI. Shown reads a data source name from the INI file, opens the OLE DB
' connection kept in the shared Cnn and Cmd, reads the practitioner and month, and loads assistant
' practitioner names. It then creates one set of input controls for each day of the month and
' wires their handlers. Form-level keys move focus on Enter, handle Escape and save on F12;
' closing asks for confirmation while 転帰 is enabled, and FormClosed disposes Cmd and Cnn.
Imports System.Data.OleDb
Imports System.Globalization
Imports System.Text
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class 施術カレンダー入力
    Inherits System.Windows.Forms.Form

    '************************************************************************************************
    '* 処理概要   : 施術カレンダー入力　ロード
    '* 対象引数   : 
    '* 戻り値     : なし
    '* その他     : 
    '************************************************************************************************
    Private Sub 施術カレンダー入力_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dgvStyle As DataGridViewCellStyle
        Dim i As Integer
        '起動時にセルの選択色をWindowsの設定色にする
        If SystemInformation.HighContrast Then
            選択BackColor = SystemColors.Highlight
            選択ForeColor = SystemColors.HighlightText
        End If
        ' The row template's default style is changed, so every row added to the grid afterwards
        ' inherits these selection colors.
        dgvStyle = Me.DataGridView.RowTemplate.DefaultCellStyle
        dgvStyle.SelectionBackColor = 選択BackColor
        dgvStyle.SelectionForeColor = 選択ForeColor

        ' The practitioner-number labels start hidden and empty; Shown fills them from the
        ' assistant table and shows the panel only when assistants exist.
        lbl_施術者番号.Visible = False
        lbl_施術者番号1.Text = ""
        lbl_施術者番号2.Text = ""

        'DPI
        aScale率 = CDec(Me.AutoScaleDimensions.Height / 96.0F)

        'DataGridView
        With DataGridView
            ' aScale率 is AutoScaleDimensions.Height divided by 96, so a value of 144 gives 1.5 and
            ' a 22-pixel header becomes 33.
            .ColumnHeadersHeight = Convert.ToInt32(.ColumnHeadersHeight * aScale率)
            .RowTemplate.Height = Convert.ToInt32(.RowTemplate.Height * aScale率)
            .RowHeadersWidth = Convert.ToInt32(.RowHeadersWidth * aScale率)
            ' Only the first five columns are scaled, so the grid must have at least five columns.
            For i = 0 To 4
                .Columns(i).Width = Convert.ToInt32(.Columns(i).Width * aScale率)
            Next
        End With

        '初期表示時表示の抑止
        Me.Show()
        ' DoEvents processes pending paint messages so the window appears before the slower setup
        ' in Shown begins.
        Application.DoEvents()

        '和暦に変換したときに元年としてセットさせる設定
        CI_jaJP.DateTimeFormat.Calendar = New JapaneseCalendar
    End Sub
    '************************************************************************************************
    '* 処理概要   : 施術カレンダー入力　シェイプ
    '* 対象引数   : 
    '* 戻り値     : なし
    '* その他     : 
    '************************************************************************************************
    Private Sub 施術カレンダー入力_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim wSetupPath As Integer
        Dim strVELIS_DATA_PATH As String         'INIファイルのデータソース名称
        Dim dblPos As Double
        Dim i, ii, jj As Integer
        Dim objSQL As New System.Text.StringBuilder()
        Dim wDate As Date

        'セットアップパスの取得
        wSetupPath = GetAppPath()
        ' GetAppPath returns -1 on failure, and End then stops the whole process at once, not just
        ' this form.
        If wSetupPath = -1 Then
            MessageBox.Show("セットアップパスが取得できません", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End
        End If

        ToolStripStatusLabel.Text = " INIファイル（DATASOURCE） 読み込み中..."
        Application.DoEvents()
        ' The builder's capacity is passed as the buffer size, so a data source name longer than
        ' the buffer is cut short.
        objSQL.Capacity = 10
        GetPrivateProfileString("DATASOURCE", "NAME", "", objSQL, objSQL.Capacity, 環境INI_Path)
        ' An empty result, from a missing key or file, is treated as a failed setup and ends the
        ' application.
        If String.IsNullOrEmpty(objSQL.ToString) Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If
        strVELIS_DATA_PATH = objSQL.ToString

        ToolStripStatusLabel.Text = " データベース接続中...しばらくお待ち下さい"
        Application.DoEvents()
        Try
            ' The path is built from DATA_Path, the INI name and a fixed file name. Cnn and Cmd
            ' stay open for every later query on this form until FormClosed.
            Cnn = New OleDbConnection(
                "PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & DATA_Path & strVELIS_DATA_PATH & "\鍼フォニー.dat;Jet OLEDB:Database Password=<DB_PASSWORD>;")
            Cnn.Open()
            Cmd = Cnn.CreateCommand
        Catch ex As Exception
            ' Any failure to build or open the connection shows the message and ends the process.
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End Try

        ToolStripStatusLabel.Text = " 管理マスタ・施術情報 取得中...しばらくお待ち下さい"
        Application.DoEvents()
        ' Only the first row of this query is read; it supplies the month, address, organization
        ' ID, practitioner and fee settings.
        Cmd.CommandText = "SELECT * FROM [Q_施術者]"
        Rdr = Cmd.ExecuteReader()
        If Rdr.HasRows = False Then
            Rdr.Close()
            ToolStripStatusLabel.Text = ""
            MessageBox.Show("【管理マスタ】に不備があります。システムを起動できません。", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If
        Rdr.Read()
        ' M月度 is stored as a yyyy/MM/dd string and parsed again wherever a date is needed, which
        ' the calendar layout and month list below depend on.
        M月度 = DateTime.Parse(Rdr.Item("月度")).ToString("yyyy/MM/dd")
        M施術所住所 = Rdr.Item("所在地").ToString()
        ' With an empty 機関ID, M機関ID, M施術者名 and the month label are left as they were, but the
        ' assistant query below still runs with that M機関ID.
        If String.IsNullOrEmpty(Rdr.Item("機関ID").ToString) Then
            lbl_施術者名.Text = "？？施術者を確認して下さい"
        Else
            M機関ID = Rdr.Item("機関ID")
            lbl_施術者名.Text = Rdr.Item("施術者名").ToString
            M施術者名 = Rdr.Item("施術者名").ToString
            ' The ggy format depends on Load having set CI_jaJP to the Japanese calendar, so it
            ' yields the era name and era year.
            lbl_当月度.Text = " [ " & DateTime.Parse(M月度).ToString("ggy", CI_jaJP) & "年" & DateTime.Parse(M月度).Month & "月分 ]"
        End If
        ' CInt and CDec throw if these columns hold values that cannot be converted.
        Z_往療基準距離 = CInt(Rdr.Item("往療基準距離"))
        T_施術報告書交付料 = CDec(Rdr.Item("施術報告書交付料"))
        Rdr.Close()

        lbl_施術者番号1.Text = ""
        lbl_施術者番号2.Text = ""
        ' Elements from index 1 upward are cleared and index 0 holds the main practitioner, so
        ' IndexNo values from the table map directly to array slots.
        For ii = 1 To M従事施術者名.Length - 1
            M従事施術者名(ii) = ""
        Next
        M従事施術者名(0) = M施術者名
        Cmd.CommandText = "SELECT * FROM [M_機関（従事施術者）] WHERE 機関ID=" & M機関ID
        Rdr = Cmd.ExecuteReader()
        If Rdr.HasRows Then
            ' The flag is only ever set to 1 here; the 0 case depends on its starting value.
            M従事施術者FLG = 1
            While Rdr.Read()
                ' IndexNo is used as the array index, so it must fall inside M従事施術者名. Values up to
                ' 5 go to the first label and higher ones to the second; IndexNo 3 adds a line
                ' "3：" plus its short name.
                M従事施術者名(Rdr.Item("IndexNo")) = Rdr.Item("施術者名").ToString
                If Rdr.Item("IndexNo") <= 5 Then
                    lbl_施術者番号1.Text &= Rdr.Item("IndexNo").ToString & "：" & Rdr.Item("略称名").ToString & vbCrLf
                Else
                    lbl_施術者番号2.Text &= Rdr.Item("IndexNo").ToString & "：" & Rdr.Item("略称名").ToString & vbCrLf
                End If
            End While
        End If
        Rdr.Close()

        ' KH施術 is a template whose Size the day buttons copy below, so narrowing it here narrows
        ' every treatment button when there are no assistants.
        If M従事施術者FLG = 0 Then
            KH施術.Width = KH施術なし.Width
        Else
            lbl_施術者番号.Visible = True
        End If

        ToolStripStatusLabel.Text = "端数処理　読込中...しばらくお待ちください"
        Application.DoEvents()
        ' Only a returned value above -1 replaces Z_保険端数処理_月; otherwise the existing setting is
        ' kept.
        dblPos = 余白設定読込("保険請求端数処理", "MONTH", 0)
        If dblPos > -1 Then
            Z_保険端数処理_月 = CInt(dblPos)
        End If

        '***************************************************************************
        '* 施術カレンダーの作成
        '***************************************************************************
        Dim w月度先頭曜日 As Short
        Dim w日 As Short
        Dim wIx曜日 As Short
        Dim wIx行 As Short
        Dim wTop As Short
        Dim wLeft As Short
        Dim wBaseTop As Short
        Dim wBaseLeft As Short
        Dim wTabIndex As Short
        Dim wLabel As Label

        ' Weekday returns 1 for Sunday, so subtracting 1 gives a zero-based column with Sunday as
        ' 0; a month starting on Wednesday gives 3.
        w月度先頭曜日 = CShort(Weekday(DateTime.Parse(M月度)) - 1)
        ' w末日 is the number of days in the month and sizes every per-day control array below.
        w末日 = DateTime.DaysInMonth(DateTime.Parse(M月度).Year, DateTime.Parse(M月度).Month)
        wIx行 = 0
        wIx曜日 = w月度先頭曜日
        wTop = 0
        wLeft = 0
        wBaseLeft = Convert.ToInt16(KH日.Location.X * aScale率)
        wBaseTop = Convert.ToInt16(KH日.Location.Y * aScale率)
        ' Tab order starts at 9, and each day takes six consecutive indexes: A, B, C, number box,
        ' previous-house combo, visit.
        wTabIndex = 9

        '
        SuspendLayout()

        'フォームの既存コントロールに連結して新しいコントロールの初回表示
        If wIx曜日 > 0 Then
            ' Blank filler cells cover the columns before day 1. They step 139 scaled pixels,
            ' which matches the day cells when KH日 is 140 wide.
            For jj = 0 To wIx曜日 - 1
                wLabel = New Label
                With wLabel
                    .Name = "wLabel" + jj.ToString
                    .Location = New Point(Convert.ToInt32(wBaseLeft + 139 * aScale率 * jj), wBaseTop)
                    .Size = KH日.Size
                    .BorderStyle = BorderStyle.FixedSingle
                    .BackColor = SystemColors.Control
                End With
                Me.Controls.Add(wLabel)
            Next
        End If

        ' Each array has one slot per day, and slot ii is day ii+1.
        ReDim Ctrl_日(0 To w末日 - 1)
        ReDim Ctrl_施術A(0 To w末日 - 1)
        ReDim Ctrl_施術B(0 To w末日 - 1)
        ReDim Ctrl_施術C(0 To w末日 - 1)
        ReDim Ctrl_訪問(0 To w末日 - 1)
        ReDim Ctrl_前患家名(0 To w末日 - 1)
        ReDim Ctrl_施術者番号(0 To w末日 - 1)
        ReDim Ctrl_施術FLG(0 To w末日 - 1)

        '1ヵ月分のコントロール配列
        For ii = 0 To w末日 - 1
            Ctrl_日(ii) = New Label
            Ctrl_施術A(ii) = New CheckBox
            Ctrl_施術B(ii) = New CheckBox
            Ctrl_施術C(ii) = New CheckBox
            Ctrl_訪問(ii) = New CheckBox
            Ctrl_前患家名(ii) = New ComboBox
            Ctrl_施術者番号(ii) = New TextBox
            Ctrl_施術FLG(ii) = New Label
            ' After the Saturday column (6), the next day wraps to column 0 of the next week row.
            If wIx曜日 >= 7 Then
                wIx曜日 = 0
                wIx行 += 1S
            End If

            ' Stepping by size minus one makes the borders of neighboring cells overlap by one
            ' pixel. At scale 1 with a 120x80 KH日, row 2, column 3 sits 357 right and 158 down
            ' from the base.
            wTop = Convert.ToInt16((KH日.Size.Height - 1) * aScale率 * wIx行)
            wLeft = Convert.ToInt16((KH日.Size.Width - 1) * aScale率 * wIx曜日)

            With Ctrl_日(ii)
                .Name = "日" & String.Format("{0:D2}", ii)
                .Location = New Point(wBaseLeft + wLeft, wBaseTop + wTop)
                .Size = KH日.Size
                .BorderStyle = BorderStyle.FixedSingle
                .BackColor = SystemColors.Window
                .Text = (ii + 1).ToString
                .Font = KH日.Font
                ' Only the Sunday column gets the maroon text.
                If wIx曜日 = 0 Then
                    .ForeColor = Color.Maroon
                Else
                    .ForeColor = SystemColors.WindowText
                End If
            End With

            ' x0 starts from KH施術's own form X position, so the buttons add only wLeft and not
            ' wBaseLeft. Each next button moves right by one width minus one pixel.
            Dim x0 As Integer = KH施術.Location.X
            With Ctrl_施術A(ii)
                .Name = "施術A" & String.Format("{0:D2}", ii)
                ' The Tag holds the zero-based day index, which lets the shared event handlers
                ' tell which day raised the event.
                .Tag = ii
                .Appearance = Appearance.Button
                .FlatStyle = FlatStyle.Standard
                .Location = New Point(Convert.ToInt32(wLeft + x0 * aScale率), Convert.ToInt32((wBaseTop + wTop) + 2 * aScale率))
                .Size = KH施術.Size
                .Font = KH施術.Font
                .BackColor = SystemColors.Control
                .ForeColor = SystemColors.ControlText
                .TextAlign = ContentAlignment.MiddleCenter
                .TabIndex = wTabIndex
            End With
            x0 += KH施術.Size.Width - 1
            With Ctrl_施術B(ii)
                .Name = "施術B" & String.Format("{0:D2}", ii)
                .Tag = ii
                .Appearance = Appearance.Button
                .FlatStyle = FlatStyle.Standard
                .Location = New Point(Convert.ToInt32(wLeft + x0 * aScale率), Convert.ToInt32((wBaseTop + wTop) + 2 * aScale率))
                .Size = KH施術.Size
                .Font = KH施術.Font
                .BackColor = SystemColors.Control
                .ForeColor = SystemColors.ControlText
                .TextAlign = ContentAlignment.MiddleCenter
                .TabIndex = wTabIndex + 1
            End With
            x0 += KH施術.Size.Width - 1
            With Ctrl_施術C(ii)
                .Name = "施術C" & String.Format("{0:D2}", ii)
                .Tag = ii
                .Appearance = Appearance.Button
                .FlatStyle = FlatStyle.Standard
                .Location = New Point(Convert.ToInt32(wLeft + x0 * aScale率), Convert.ToInt32((wBaseTop + wTop) + 2 * aScale率))
                .Size = KH施術.Size
                .Font = KH施術.Font
                .BackColor = SystemColors.Control
                .ForeColor = SystemColors.ControlText
                .TextAlign = ContentAlignment.MiddleCenter
                .TabIndex = wTabIndex + 2
            End With
            ' The full width is added here, with no one-pixel overlap, leaving a gap before the
            ' number box.
            x0 += KH施術.Size.Width
            With Ctrl_施術者番号(ii)
                .Name = "施術者番号" & String.Format("{0:D2}", ii)
                .Tag = ii
                .AutoSize = False
                .BorderStyle = BorderStyle.FixedSingle
                .ImeMode = ImeMode.Disable
                .Font = KH施術者番号.Font
                .Size = KH施術者番号.Size
                ' A one-character box with the IME disabled; the ImeMode check near the end of
                ' Shown therefore attaches TextBox_KeyPress to it.
                .MaxLength = 1
                .TextAlign = HorizontalAlignment.Center
                .Location = New Point(Convert.ToInt32(wLeft + x0 * aScale率), Convert.ToInt32((wBaseTop + wTop) + 4 * aScale率))
                .TabIndex = wTabIndex + 3
            End With

            ' The combo uses KH前患家名's own Y plus the row offset, not wBaseTop, so it sits on a
            ' second line within the day cell.
            x0 = KH前患家名.Location.X
            Dim y0 As Integer = KH前患家名.Location.Y
            With Ctrl_前患家名(ii)
                .Name = "前患家名" & String.Format("{0:D2}", ii)
                .Tag = ii
                .Location = New Point(Convert.ToInt32(wLeft + x0 * aScale率), Convert.ToInt32(wTop + y0 * aScale率))
                .Font = KH前患家名.Font
                .DropDownStyle = ComboBoxStyle.DropDownList
                .DropDownWidth = 120
                .Width = KH前患家名.Width
                .TabIndex = wTabIndex + 4
            End With
            x0 += Ctrl_前患家名(ii).Width
            ' y0 is reduced by two unscaled pixels, which raises the visit button slightly against
            ' the combo.
            y0 -= 2
            With Ctrl_訪問(ii)
                .Name = "訪問" & String.Format("{0:D2}", ii)
                .Tag = ii
                .Appearance = Appearance.Button
                .FlatStyle = FlatStyle.Standard
                .Location = New Point(Convert.ToInt32(wLeft + x0 * aScale率), Convert.ToInt32(wTop + y0 * aScale率))
                .Size = KH訪問.Size
                .Font = KH訪問.Font
                .BackColor = SystemColors.Control
                .ForeColor = SystemColors.ControlText
                .Text = "訪問"
                .TextAlign = ContentAlignment.MiddleCenter
                ' With AutoCheck off, a click does not toggle Checked; the checked state changes
                ' only when code sets it.
                .AutoCheck = False
                .TabIndex = wTabIndex + 5
            End With

            ' This hidden label sits over the day label and starts with the text "0", one per day.
            With Ctrl_施術FLG(ii)
                .Name = "施術FLG" & String.Format("{0:D2}", ii)
                .Tag = ii
                .Location = New Point(wBaseLeft + wLeft, wBaseTop + wTop)
                .Size = 施術FLG.Size
                .BorderStyle = BorderStyle.FixedSingle
                .Text = "0"
                .Visible = False
            End With
            '
            Me.Controls.Add(Ctrl_日(ii))
            Me.Controls.Add(Ctrl_施術A(ii))
            Me.Controls.Add(Ctrl_施術B(ii))
            Me.Controls.Add(Ctrl_施術C(ii))
            Me.Controls.Add(Ctrl_訪問(ii))
            Me.Controls.Add(Ctrl_前患家名(ii))
            Me.Controls.Add(Ctrl_施術者番号(ii))
            Me.Controls.Add(Ctrl_施術FLG(ii))
            '
            AddHandler Ctrl_施術A(ii).CheckedChanged, AddressOf 施術A_CheckedChanged
            AddHandler Ctrl_施術B(ii).CheckedChanged, AddressOf 施術B_CheckedChanged
            AddHandler Ctrl_施術C(ii).CheckedChanged, AddressOf 施術C_CheckedChanged
            AddHandler Ctrl_訪問(ii).Click, AddressOf 訪問_Click
            AddHandler Ctrl_訪問(ii).CheckedChanged, AddressOf 訪問_CheckedChanged
            AddHandler Ctrl_訪問(ii).VisibleChanged, AddressOf 訪問_VisibleChanged
            AddHandler Ctrl_前患家名(ii).SelectedIndexChanged, AddressOf 前患家名_SelectedIndexChanged
            AddHandler Ctrl_前患家名(ii).KeyDown, AddressOf 前患家名_KeyDown
            ' Moves to the next weekday column and reserves the next six tab indexes.
            wIx曜日 += 1S
            wTabIndex += 6S
        Next
        ' The day labels go behind the day's inputs (adding them again does this on .NET, not on Mono).
        Array.ForEach(Ctrl_日, Sub(c) c.SendToBack())

        ' Row index 5 means the month spans six week rows; a 31-day month starting on Friday needs
        ' 5+31=36 cells. 経過所見 is then shortened and moved down to fixed scaled values.
        If wIx行 = 5 Then
            経過所見.Height = Convert.ToInt32(65 * aScale率)
            経過所見.Top = Convert.ToInt32(603 * aScale率)
            lbl_経過所見.Height = 経過所見.Height
            lbl_経過所見.Top = 経過所見.Top
            lbl_経過所見説明.Top = 経過所見.Top - lbl_経過所見説明.Height
        End If

        'ボタンのタブオーダー
        経過所見.TabIndex = wTabIndex
        ' The buttons continue the tab order after the last day's six indexes.
        Btn_リセット.TabIndex = wTabIndex + 1
        Btn_連続発行.TabIndex = wTabIndex + 2
        Btn_金額確認.TabIndex = wTabIndex + 3
        Btn_拡大表示.TabIndex = wTabIndex + 4
        Btn_保存.TabIndex = wTabIndex + 5
        Btn_ESC.TabIndex = wTabIndex + 6
        '

        ResumeLayout()

        ' Each day's inputs start hidden; only the day labels and filler cells are visible after
        ' setup.
        For ii = 0 To w末日 - 1
            Ctrl_施術A(ii).Visible = False
            Ctrl_施術B(ii).Visible = False
            Ctrl_施術C(ii).Visible = False
            Ctrl_訪問(ii).Visible = False
            Ctrl_前患家名(ii).Visible = False
            Ctrl_施術者番号(ii).Visible = False
        Next

        '対象月度の年/月をセット
        For i = 0 To 11
            ' Lists twelve months starting from M月度, so item 0 is the current month and item 11 is
            ' eleven months later.
            wDate = DateTime.Parse(M月度)
            wDate = wDate.AddMonths(i)
            集計月度.Items.Add(wDate.ToString("ggy", CI_jaJP) & "年" & wDate.Month & "月分")
        Next

        'DataGridViewの列見出しのクリックによる並べ替えを無効
        For Each c As DataGridViewColumn In Me.DataGridView.Columns
            c.SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        'ゼロ埋め項目のイヴェント指定
        For Each c As Control In Me.Controls
            ' Only direct children of the form are scanned, so this must run after the day
            ' controls are added. Text boxes inside containers get no handlers.
            If TypeOf c Is TextBox Then
                AddHandler c.Enter, AddressOf TextBox_Enter
                If c.ImeMode = ImeMode.Disable Then
                    AddHandler c.KeyPress, AddressOf TextBox_KeyPress
                End If
            End If
        Next
        ToolStripStatusLabel.Text = ""
    End Sub
    '************************************************************************************************
    '* 処理概要   : 施術シート表
    '* 対象引数   : なし
    '* 戻り値     : なし
    '* その他     : 
    '************************************************************************************************
    Private Sub 施術シート_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Enter is left alone in 患者ID, in レセプト患家名 or with Ctrl held; otherwise it moves to the
        ' next tab stop and wraps around.
        Select Case e.KeyCode
            Case Keys.Enter
                If Me.ActiveControl.Name.ToString = "患者ID" OrElse Me.ActiveControl.Name.ToString = "レセプト患家名" OrElse (e.Modifiers And Keys.Control) = Keys.Control Then
                    Exit Sub
                End If
                e.Handled = True
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            ' Escape does nothing in レセプト患家名. In 転帰 it clears the screen and returns to patient-ID
            ' entry, as a successful save does; elsewhere it jumps to 転帰.
            Case Keys.Escape
                If Not (Me.ActiveControl.Name.ToString = "レセプト患家名") Then
                    If Me.ActiveControl.Name.ToString = "転帰" Then
                        Call 画面クリア()
                        転帰.Enabled = False
                        集計月度.Enabled = False
                        提出回数.Enabled = False
                        経過所見.Enabled = False
                        Chk_施術終了.Enabled = False
                        Chk_返戻会.Enabled = False
                        Chk_返戻保.Enabled = False
                        Btn_拡大表示.Enabled = False
                        Btn_連続発行.Enabled = False
                        Btn_金額確認.Enabled = False
                        Btn_保存.Enabled = False
                        Btn_リセット.Enabled = False
                        患者ID.Enabled = True
                        Btn_検索.Enabled = True
                        患者ID.Focus()
                    Else
                        転帰.Focus()
                    End If

                End If
            ' F12 goes through the save button, so the same confirmation dialog appears.
            Case Keys.F12
                Btn_保存.PerformClick()
        End Select
    End Sub
    '************************************************************************************************
    '* 処理概要   : trueを返してビープ音が出ないようにする
    '* 対象引数   : 
    '* 戻り値     : なし
    '* その他     : 
    '************************************************************************************************
    Private Sub 施術シート_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Control-key characters are suppressed except in 経過所見, and the Enter character is
        ' suppressed because KeyDown already moves the focus.
        If Not ActiveControl Is 経過所見 AndAlso ModifierKeys = Keys.Control Then
            e.Handled = True
            Exit Sub
        End If
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
        End If
    End Sub
    '************************************************************************************************
    '* 処理概要   : 施術データ保存せずに終了した
    '* 対象引数   : 
    '* 戻り値     : なし
    '* その他     : 
    '************************************************************************************************
    Private Sub 施術カレンダー入力_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' 転帰.Enabled marks that a patient's entry is open. Saving and Escape both disable it, so
        ' closing after either asks nothing.
        If 転帰.Enabled Then
            If MessageBox.Show(
            "施術データは保存されていませんが" & vbCrLf &
            "終了してもよろしいですか？",
            "終了", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                e.Cancel = True
                転帰.Focus()
            End If
        End If
    End Sub
    '************************************************************************************************
    '* 処理概要   : フォーム終了処理
    '* パラメータ : なし
    '* 戻り値     : なし
    '* その他     : 
    '************************************************************************************************
    Private Sub 施術シート_FormClosed(eventSender As Object, eventArgs As FormClosedEventArgs) Handles Me.FormClosed
        'DB接続文字列
        If Cmd IsNot Nothing Then
            ' These checks cover a form that closes before Shown has created the command and
            ' connection.
            Cmd.Dispose()
        End If
        If Cnn IsNot Nothing Then
            Cnn.Close()
            Cnn.Dispose()
        End If
        Me.Dispose()
    End Sub

    Private Sub Btn_ESC_Click(eventSender As Object, eventArgs As EventArgs) Handles Btn_ESC.Click
        Me.Close()
    End Sub

    Private Sub Btn_検索_Click(sender As Object, e As EventArgs) Handles Btn_検索.Click
        ' The search button reuses the patient-ID key handler by passing it a made-up F1 key
        ' press.
        Call 患者ID_KeyDown(患者ID, New KeyEventArgs(Keys.F1))
    End Sub
    '************************************************************************************************
    '* 処理概要   : データ保存
    '* 対象引数   : sender
    '* 戻り値     : なし
    '* その他     : 
    '************************************************************************************************
    Private Sub Btn_保存_Click(sender As Object, e As EventArgs) Handles Btn_保存.Click
        If MessageBox.Show("データ保存しますが、よろしいですか？",
                           "保存",
                           MessageBoxButtons.YesNo,
                           MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        ' When データ保存 returns False the screen stays as it is, so the entry can be corrected and
        ' saved again.
        If データ保存() Then
            '画面クリア相当の処理
            Call 画面クリア()
            転帰.Enabled = False
            集計月度.Enabled = False
            提出回数.Enabled = False
            経過所見.Enabled = False
            Chk_施術終了.Enabled = False
            Chk_返戻会.Enabled = False
            Chk_返戻保.Enabled = False
            Btn_拡大表示.Enabled = False
            Btn_連続発行.Enabled = False
            Btn_金額確認.Enabled = False
            Btn_保存.Enabled = False
            Btn_リセット.Enabled = False
            患者ID.Enabled = True
            Btn_検索.Enabled = True
            患者ID.Focus()
        End If
    End Sub

End Class
