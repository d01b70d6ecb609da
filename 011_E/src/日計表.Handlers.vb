' Runs the daily ledger entry form, a fixed grid of 15 visible rows on mPanel whose values are
' held in the Mデータ array and scrolled with VScrollBar. Load gathers the row controls into the
' Ctrl_ arrays by their two-digit name suffix, then wires the shared key, focus and total handlers
' and the tab order. Shown reads the INI data source, opens Cnn for the form's lifetime and loads
' the practitioner master. mPanel.Enabled acts as the mode flag: key, wheel and exit handling all
' check it. Row insert and delete shift Mデータ at the absolute row under w_ActiveCtl.
Option Explicit On
Imports System.Data.OleDb
Imports System.Globalization
Imports System.Text
Partial Public Class 日計表
    Inherits System.Windows.Forms.Form

    Public WithEvents Btn_保存 As System.Windows.Forms.Button
    Public WithEvents Btn_行削除 As System.Windows.Forms.Button
    Public WithEvents Btn_行挿入 As System.Windows.Forms.Button
    ''' <summary>
    ''' The lbl_患者ID00–14 labels are found by GetCtrlIndex through their two-digit suffix, so they
    ''' must keep that naming to land in Ctrl_患者ID.
    ''' </summary>
    Public WithEvents lbl_患者ID13 As System.Windows.Forms.Label
    Public WithEvents lbl_患者ID14 As System.Windows.Forms.Label
    Public WithEvents lbl_患者ID12 As System.Windows.Forms.Label
    Public WithEvents lbl_患者ID11 As System.Windows.Forms.Label
    Public WithEvents lbl_患者ID10 As System.Windows.Forms.Label
    Public WithEvents lbl_患者ID08 As System.Windows.Forms.Label
    Public WithEvents lbl_患者ID09 As System.Windows.Forms.Label
    Public WithEvents lbl_患者ID07 As System.Windows.Forms.Label
    Public WithEvents lbl_患者ID06 As System.Windows.Forms.Label
    Public WithEvents lbl_患者ID05 As System.Windows.Forms.Label
    Public WithEvents lbl_患者ID03 As System.Windows.Forms.Label
    Public WithEvents lbl_患者ID04 As System.Windows.Forms.Label
    Public WithEvents lbl_患者ID02 As System.Windows.Forms.Label
    Public WithEvents lbl_患者ID01 As System.Windows.Forms.Label
    Public WithEvents lbl_患者ID00 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label

    Private Sub MyBase_Frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' This must run first: every loop below indexes the Ctrl_ arrays 0–14 that it fills.
        GetCtrlIndex()

        'コントロール初期化(Heightを41以下にすると普通の入力)
        For i As Integer = 0 To 14
            ' AutoSize is turned off first because a single-line TextBox with AutoSize on ignores
            ' the Height assignment.
            Ctrl_患者名(i).AutoSize = False
            Ctrl_患者名(i).Height = 27
            Ctrl_給付割合(i).AutoSize = False
            Ctrl_給付割合(i).Height = 27
            Ctrl_保険(i).AutoSize = False
            Ctrl_保険(i).Height = 27
            Ctrl_保険外(i).AutoSize = False
            Ctrl_保険外(i).Height = 27
            Ctrl_合計金額(i).AutoSize = False
            Ctrl_合計金額(i).Height = 27
            Ctrl_備考(i).AutoSize = False
            Ctrl_備考(i).Height = 27
        Next
        ' Showing the form and pumping messages here lets it paint before the handler wiring below
        ' finishes.
        Me.Show()
        Application.DoEvents()
        ' Index 6 gives seven entries, 0–6. The same array fills every row's combo, so the item
        ' order matches on all rows.
        Dim str保険(6) As String
        str保険(0) = "後期"
        str保険(1) = "国保"
        str保険(2) = "退職"
        str保険(3) = "協会"
        str保険(4) = "組合"
        str保険(5) = "共済"
        str保険(6) = "－"


        'Enter時とLeave時にコントロールの色を変更する処理（その他）
        For Each Control As Control In Me.Controls
            If TypeOf Control Is TextBox Then
                AddHandler Control.Enter, AddressOf TextBox_Enter
                AddHandler Control.Leave, AddressOf TextBox_Leave
            End If
        Next

        'Enter時とLeave時にコントロールの色を変更する処理（panel上）
        For Each Control As Control In Me.mPanel.Controls
            If TypeOf Control Is TextBox Then
                AddHandler Control.Enter, AddressOf TextBox_Enter行
                AddHandler Control.Leave, AddressOf TextBox_Leave行
                AddHandler Control.KeyDown, AddressOf TextBox_KeyDown
            End If
        Next

        'キーPressイベントの設定
        AddHandler txt_日付.KeyPress, AddressOf TextBox数値_KeyPress

        ' Each row takes seven consecutive tab stops. Row i runs from 7i to 7i+6, so row 2 goes
        ' from 患者名 at 14 to 備考 at 20. Tab therefore moves across a row before dropping to the
        ' next.
        Dim tabIndex As Integer = 0
        For i As Integer = 0 To 14
            AddHandler Ctrl_給付割合(i).KeyPress, AddressOf TextBox数値_KeyPress
            AddHandler Ctrl_保険(i).KeyPress, AddressOf TextBox数値ﾏｲﾅｽ_KeyPress
            AddHandler Ctrl_保険外(i).KeyPress, AddressOf TextBox数値ﾏｲﾅｽ_KeyPress
            AddHandler Ctrl_合計金額(i).KeyPress, AddressOf TextBox数値ﾏｲﾅｽ_KeyPress

            AddHandler Ctrl_保険(i).Enter, AddressOf TextBox数値_Enter
            AddHandler Ctrl_保険外(i).Enter, AddressOf TextBox数値_Enter
            AddHandler Ctrl_合計金額(i).Enter, AddressOf TextBox数値_Enter

            AddHandler Ctrl_保険(i).Validated, AddressOf TextBox数値_Validated
            AddHandler Ctrl_保険外(i).Validated, AddressOf TextBox数値_Validated
            AddHandler Ctrl_合計金額(i).Validated, AddressOf TextBox数値_Validated

            AddHandler Ctrl_患者名(i).TextChanged, AddressOf TextBox_TextChanged
            AddHandler Ctrl_備考(i).TextChanged, AddressOf TextBox_TextChanged
            AddHandler Ctrl_保険(i).TextChanged, AddressOf TextBox合計金額_TextChanged
            AddHandler Ctrl_保険外(i).TextChanged, AddressOf TextBox合計金額_TextChanged
            AddHandler Ctrl_合計金額(i).TextChanged, AddressOf TextBox合計金額_TextChanged
            Ctrl_保険種別(i).Items.AddRange(CType(str保険, Object()))

            Ctrl_患者名(i).TabIndex = tabIndex
            Ctrl_保険種別(i).TabIndex = tabIndex + 1
            Ctrl_給付割合(i).TabIndex = tabIndex + 2
            Ctrl_保険(i).TabIndex = tabIndex + 3
            Ctrl_保険外(i).TabIndex = tabIndex + 4
            Ctrl_合計金額(i).TabIndex = tabIndex + 5
            Ctrl_備考(i).TabIndex = tabIndex + 6
            tabIndex += 7

        Next

        ' Shown's "ggy" format relies on this calendar to print the era name and era year, so Load
        ' must run before Shown.
        CI_jaJP.DateTimeFormat.Calendar = New JapaneseCalendar()

    End Sub

    Private Sub MyBase_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' GetAppPath returning -1 means failure. End stops the whole process at once.
        If GetAppPath() = -1 Then
            MessageBox.Show("セットアップパスが取得できません", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End
        End If
        ToolStripStatusLabel.Text = " INIファイル（DATASOURCE） 読み込み中..."

        Application.DoEvents()
        ' The capacity doubles as the nSize buffer length for GetPrivateProfileString. A value
        ' longer than 9 characters comes back truncated. The "" default makes a missing key fall
        ' into the empty check below.
        Dim lpDefault As New StringBuilder
        lpDefault.Capacity = 10
        GetPrivateProfileString("DATASOURCE", "NAME", "", lpDefault, lpDefault.Capacity, 環境INI_Path)

        If String.IsNullOrEmpty(lpDefault.ToString) Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        Dim M_datasource As String
        M_datasource = lpDefault.ToString

        'ACE.OLEDB.12.0
        ToolStripStatusLabel.Text = " データベース接続中...しばらくお待ち下さい"
        Application.DoEvents()
        Try
            ' DATA_Path is concatenated directly with the data source name, so it must end with a
            ' path separator.
            Cnn = New OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & DATA_Path & M_datasource & "\鍼フォニー.dat;Jet OLEDB:Database Password=your-db-password;")
            Cnn.Open()
            ' One command object is reused for every query on this connection. FormClosed disposes
            ' both.
            Cmd = Cnn.CreateCommand()
        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End Try

        ToolStripStatusLabel.Text = " 管理マスタ情報 取得中...しばらくお待ち下さい"
        Application.DoEvents()
        Cmd.CommandText = "SELECT * FROM [Q_施術者]"
        ' Only the first row is read. The reader is closed before Cmd is reused, since an OLE DB
        ' connection allows one open reader at a time.
        Rdr = Cmd.ExecuteReader()
        If Rdr.HasRows = False Then
            Rdr.Close()
            ToolStripStatusLabel.Text = ""
            MessageBox.Show("【管理マスタ】に不備があります。システムを起動できません。", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If
        Rdr.Read()

        ' M月度 is kept as a formatted string, and later code re-parses it with Date.Parse.
        M月度 = Date.Parse(CStr(Rdr("月度"))).ToString("yyyy/MM/dd")
        ' With an empty 機関ID only a warning is shown. M機関ID and lbl_当月度 are then left as they
        ' were.
        If String.IsNullOrEmpty(Rdr("機関ID").ToString) Then
            lbl_施術者名.Text = "？？施術者を確認して下さい"
        Else
            M機関ID = CInt(Rdr("機関ID"))
            lbl_施術者名.Text = Rdr("施術者名").ToString
            ' The label reads era name and era year, then 年, then the plain month number, then 月分.
            lbl_当月度.Text = " [ " & Date.Parse(M月度).ToString("ggy", CI_jaJP) & "年" & Date.Parse(M月度).Month & "月分 ]"
        End If

        Rdr.Close()

        ToolStripStatusLabel.Text = ""
    End Sub

    'キー操作
    Private Sub MyBase_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown

        ' Keys are handled only in input mode. While the date box is active the panel is disabled
        ' and keys pass through.
        If mPanel.Enabled = True Then
            '入力モード
            Select Case e.KeyCode
                Case Keys.Enter
                    e.Handled = True
                    '備考の14行目なら  ※15行（0～14）なら14
                    'Senderでコントロール限定するとキーボードからの入力が取得できない???
                    If Me.ActiveControl Is txt_備考14 Then
                        ' Enter on the last visible 備考 scrolls one row when records remain below.
                        ' With z行数 = 15 that needs Maximum > Value + 14. Focus then moves to 患者名
                        ' of the bottom slot, which now shows the next record. At the end the text
                        ' is just reselected.
                        If VScrollBar.Maximum > (VScrollBar.Value + (z行数 - 1)) Then
                            明細格納()
                            VScrollBar.Value += 1
                            Ctrl_患者名(z行数 - 1).Focus()
                            Ctrl_患者名(z行数 - 1).SelectAll()
                        Else
                            txt_備考14.SelectAll()
                        End If
                    Else
                        'Returnキーで次コントロームに移動する
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    End If
                Case Keys.Delete
                    If TypeOf Me.ActiveControl Is ComboBox Then
                        ' Delete clears the selection of whichever combo has focus.
                        Dim cmb As Object = Me.ActiveControl
                        cmb.SelectedIndex = -1
                        cmb.SelectedIndex = -1
                    End If
                ' PerformClick is used so a disabled button also blocks its shortcut key.
                Case Keys.F3
                    Me.Btn_行挿入.PerformClick()
                Case Keys.F4
                    Me.Btn_行削除.PerformClick()
                Case Keys.F12
                    Me.Btn_保存.PerformClick()
                    Exit Sub
                ' The first Escape only returns focus to the date box. A second Escape, or one
                ' pressed while the date box is already active, asks before discarding.
                Case Keys.Escape
                    e.Handled = True
                    If txt_日付.Enabled = True AndAlso Me.ActiveControl IsNot txt_日付 Then
                        txt_日付.Focus()
                        Exit Sub
                    ElseIf MessageBox.Show("入力された内容を" & vbCrLf & "破棄してもよろしいですか？", "キャンセル", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                        Exit Sub
                    End If
                    画面クリア()
                    ' Returning to date mode means disabling the panel and all three row buttons
                    ' and re-enabling the date input. Other handlers depend on this pairing.
                    mPanel.Enabled = False
                    Me.Btn_行挿入.Enabled = False
                    Me.Btn_行削除.Enabled = False
                    Me.Btn_保存.Enabled = False
                    txt_日付.Enabled = True
                    lbl_日付.Enabled = True
                    txt_日付.Focus()
                Case Else
                    Return
            End Select
        End If
    End Sub

    Private Sub MyBase_Frm_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        If mPanel.Enabled = True Then
            ' The Enter character is swallowed because KeyDown has already moved focus.
            If e.KeyChar = ControlChars.Cr Then
                '入力モード
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub M印刷設定_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseWheel
        Dim scrollLines As Integer
        Dim lastRow As Integer

        ' While the date box has focus the rows (and their scroll bar) are disabled: nothing to scroll.
        If mPanel.Enabled = False Then Exit Sub

        ' The entered rows are stored before the scroll value changes, as every scroll path in
        ' this form does.
        Call 明細格納()

        ' One wheel notch is 120 delta. With 3 lines per notch, up gives 3 and down gives -3.
        ' Floor rounds toward lower values: a delta of -60 gives -2, while +60 gives 1.
        scrollLines = CInt(Math.Floor(CDbl(e.Delta * SystemInformation.MouseWheelScrollLines / 120)))
        ' The highest top row reachable is Maximum - LargeChange + 1. For example, Maximum 99 and
        ' LargeChange 15 clamp Value at 85.
        lastRow = Me.VScrollBar.LargeChange - 1

        ' A zero result takes the downward branch and adds nothing.
        If scrollLines > 0 Then
            'スクロールアップの場合
            If (Me.VScrollBar.Value - scrollLines) <= 0 Then
                Me.VScrollBar.Value = 0
            Else
                Me.VScrollBar.Value -= scrollLines
            End If
        Else
            'スクロールダウンの場合
            If Me.VScrollBar.Value + System.Math.Abs(scrollLines) >= Me.VScrollBar.Maximum - lastRow Then
                Me.VScrollBar.Value = Me.VScrollBar.Maximum - lastRow
            Else
                Me.VScrollBar.Value += System.Math.Abs(scrollLines)
            End If
        End If
    End Sub

    Private Sub MyBase_Frm_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'Cmd・Rdr・Cnnを明示的に破棄する(Rdr.Close()はあえてここ記述しない)
        If Cmd IsNot Nothing Then Cmd.Dispose()
        If Cnn IsNot Nothing Then
            Cnn.Close()
            Cnn.Dispose()
        End If

        Me.Dispose()
    End Sub

    'すべてのコントロールを配列化する
    'せっかくなので接抗もろもろでコントロールを配列に格納（コントロールクラスでやる方法もありそう）
    Private Sub GetCtrlIndex()
        'static なコントロールも取得
        ReDim Ctrl_行(14)
        ' Bound 14 gives 15 slots, one per visible row.
        ReDim Ctrl_患者名(14)
        ReDim Ctrl_保険種別(14)
        ReDim Ctrl_給付割合(14)
        ReDim Ctrl_保険(14)
        ReDim Ctrl_保険外(14)
        ReDim Ctrl_合計金額(14)
        ReDim Ctrl_備考(14)
        ReDim Ctrl_患者ID(14)
        Dim i As Integer
        For Each Ctrl As Control In Me.mPanel.Controls
            i = 0
            ' The last two characters give the row index and the rest gives the prefix. For
            ' example, "txt_保険外07" becomes prefix "txt_保険外" and index 7. The whole prefix is
            ' compared, so txt_保険 and txt_保険外 never collide. Controls with other prefixes are
            ' skipped.
            Integer.TryParse(Strings.Right(Ctrl.Name.ToString, 2), i)
            Select Case Ctrl.Name.Substring(0, (Ctrl.Name.Length - 2))
                Case "lbl_行"
                    Ctrl_行(i) = DirectCast(Ctrl, Label)
                Case "txt_患者名"
                    Ctrl_患者名(i) = DirectCast(Ctrl, TextBox)
                Case "cmb_保険種別"
                    Ctrl_保険種別(i) = DirectCast(Ctrl, ComboBox)
                Case "txt_給付割合"
                    Ctrl_給付割合(i) = DirectCast(Ctrl, TextBox)
                Case "txt_保険"
                    Ctrl_保険(i) = DirectCast(Ctrl, TextBox)
                Case "txt_保険外"
                    Ctrl_保険外(i) = DirectCast(Ctrl, TextBox)
                Case "txt_合計金額"
                    Ctrl_合計金額(i) = DirectCast(Ctrl, TextBox)
                Case "txt_備考"
                    Ctrl_備考(i) = DirectCast(Ctrl, TextBox)
                Case "lbl_患者ID"
                    Ctrl_患者ID(i) = DirectCast(Ctrl, Label)
            End Select
        Next
    End Sub

    Private Sub Btn_ESC_Click(sender As Object, e As EventArgs) Handles Btn_終了.Click

        ' Confirmation is asked only while rows are being edited. Date mode closes at once.
        If mPanel.Enabled Then
            If MessageBox.Show("終了しますが、よろしいですか？", "終了", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                txt_患者名00.Focus()
                Exit Sub
            End If
        End If
        Me.Close()

    End Sub

    Private Sub Btn_行挿入_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_行挿入.Click
        明細格納()

        'スクロールバーの値を考慮する
        Dim w行 As Integer = Integer.Parse(Microsoft.VisualBasic.Right(w_ActiveCtl.Name, 2))
        Dim w挿入行 As Integer
        ' Visible slot plus scroll offset gives the absolute record. For example, Value 10 with
        ' txt_保険03 active gives index 13.
        w挿入行 = VScrollBar.Value + w行
        '配列を1つ後ろにずらす
        Array.Copy(Mデータ, w挿入行, Mデータ, w挿入行 + 1, Mデータ.Length - w挿入行 - 1)
        '開いてしまった行を空ブランクデータにする
        Mデータ(w挿入行).患者名 = ""
        Mデータ(w挿入行).保険種別 = ""
        Mデータ(w挿入行).給付割合 = ""
        Mデータ(w挿入行).保険 = ""
        Mデータ(w挿入行).保険外 = ""
        Mデータ(w挿入行).合計金額 = ""
        Mデータ(w挿入行).備考 = ""
        Mデータ(w挿入行).患者ID = ""

        ' This is called directly because Value itself is unchanged, so the ValueChanged event
        ' would not fire.
        VScrollBar_ValueChanged(Me.VScrollBar, e)
        ' The total handler is re-run because the rows have moved.
        TextBox合計金額_TextChanged(txt_保険00, Nothing)
        ' Focus returns to the same visible slot, which now holds the blank row.
        w_ActiveCtl.Focus()

    End Sub

    Private Sub Btn_行削除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_行削除.Click

        ' Button2 makes No the default answer for this destructive action.
        If MessageBox.Show("行削除しますが、よろしいですか？", "行削除", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
            w_ActiveCtl.Focus()
            Exit Sub
        End If

        明細格納()

        'スクロールバーの値を考慮する
        Dim w行 As Integer = Integer.Parse(Microsoft.VisualBasic.Right(w_ActiveCtl.Name, 2))
        Dim w削除行 As Integer
        ' The index is computed the same way as for insert: Value 10 with slot 03 deletes record
        ' 13.
        w削除行 = VScrollBar.Value + w行
        '配列を1つ前にずらす
        Array.Copy(Mデータ, w削除行 + 1, Mデータ, w削除行, Mデータ.Length - w削除行 - 1)
        '開いてしまった最後の行を空データにする
        Mデータ(Mデータ.Length - 1).患者名 = ""
        Mデータ(Mデータ.Length - 1).保険種別 = ""
        Mデータ(Mデータ.Length - 1).給付割合 = ""
        Mデータ(Mデータ.Length - 1).保険 = ""
        Mデータ(Mデータ.Length - 1).保険外 = ""
        Mデータ(Mデータ.Length - 1).合計金額 = ""
        Mデータ(Mデータ.Length - 1).備考 = ""
        Mデータ(Mデータ.Length - 1).患者ID = ""

        VScrollBar_ValueChanged(Me.VScrollBar, e)
        TextBox合計金額_TextChanged(txt_保険00, Nothing)

        w_ActiveCtl.Focus()

    End Sub


End Class
