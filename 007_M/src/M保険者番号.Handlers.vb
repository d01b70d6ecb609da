' Runs a windowed editor over the insurer-number table (the table name marks it for late-stage
' elderly care). On load it finds the setup path, reads the data source name from an INI file,
' opens an OLE DB connection and loads every row into the in-memory array Mデータ. Twenty on-screen
' rows of four text-box arrays show the slice of Mデータ picked by VScrollBar. Enter, Escape and the
' mouse wheel all move that slice, and each calls 明細格納 before changing the scroll value. Cnn and
' Cmd stay open for the life of the form and are released when it closes.
Imports System.Data.OleDb
Partial Public Class M保険者番号
    Inherits System.Windows.Forms.Form

    '出力用データ

    Private Sub M保険者番号_Frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'ハイコントラスト対応
        If SystemInformation.HighContrast Then
            選択BackColor = SystemColors.Highlight
        End If

        Me.Show() '※これを入れとかないとタイマーが起動しない
        Application.DoEvents() 'データベースへの読込中を表示させる

        'Setupパス取得部---------------------------------------------------------------------------
        If GetAppPath() = -1 Then
            ' Each startup failure shows a message, closes the form and then calls End, which ends
            ' the whole process at once rather than returning to a caller.
            MessageBox.Show("セットアップパスが取得できません。", "セットアップ情報 不正", _
                            MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Me.Close()
            End
        End If
        StatusBarLabel.Text = "INIファイル（DATA SOURCE） 読み込み中..."
        Application.DoEvents() 'データベースへの読込中を表示させる
        'INIファイルからパス取得
        Dim strDataSourcePath As New System.Text.StringBuilder
        ' The capacity caps how many characters GetPrivateProfileString may write, so a longer
        ' NAME value comes back truncated.
        strDataSourcePath.Capacity = 10
        GetPrivateProfileString("DATASOURCE", "NAME", "", strDataSourcePath, strDataSourcePath.Capacity, 環境INI_Path)
        ' The default value passed above is empty, so a missing INI file, section or key all lead
        ' here.
        If String.IsNullOrEmpty(strDataSourcePath.ToString) Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", _
                            MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Me.Close()
            End
        End If
        StatusBarLabel.Text = "データベース接続中..."
        Application.DoEvents() 'データベースへの読込中を表示させる
        '------------------------------------------------------------------------------------------

        'データベース接続
        Try
            ' The database file path is DATA_Path, then the INI NAME value, then the fixed file
            ' name, opened through the ACE OLE DB provider.
            Cnn = New OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;" & _
                      "DATA SOURCE=" & DATA_Path & strDataSourcePath.ToString & "\鍼フォニー.dat;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            Cnn.Open()
            Cmd = Cnn.CreateCommand
        Catch oExcept As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & ControlChars.CrLf & _
                            "（" & oExcept.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End Try

        Call GetCtrlIndex()

        With Me
            ' Indices 0 to 19 cover the twenty visible rows. Code boxes get KeyPress, while the
            ' other three columns get TextChanged instead.
            For i As Integer = 0 To 19
                AddHandler Ctrl_CD(i).Enter, AddressOf TextBox_Enter
                AddHandler Ctrl_CD(i).KeyDown, AddressOf TextBox_KeyDown
                AddHandler Ctrl_CD(i).KeyPress, AddressOf TextBox_KeyPress
                AddHandler Ctrl_CD(i).Leave, AddressOf TextBox_Leave

                AddHandler Ctrl_名称(i).Enter, AddressOf TextBox_Enter
                AddHandler Ctrl_名称(i).KeyDown, AddressOf TextBox_KeyDown
                AddHandler Ctrl_名称(i).TextChanged, AddressOf TextBox_TextChanged
                AddHandler Ctrl_名称(i).Leave, AddressOf TextBox_Leave

                AddHandler Ctrl_市町村名(i).Enter, AddressOf TextBox_Enter
                AddHandler Ctrl_市町村名(i).KeyDown, AddressOf TextBox_KeyDown
                AddHandler Ctrl_市町村名(i).TextChanged, AddressOf TextBox_TextChanged
                AddHandler Ctrl_市町村名(i).Leave, AddressOf TextBox_Leave

                AddHandler Ctrl_所在地(i).Enter, AddressOf TextBox_Enter
                AddHandler Ctrl_所在地(i).KeyDown, AddressOf TextBox_KeyDown
                AddHandler Ctrl_所在地(i).TextChanged, AddressOf TextBox_TextChanged
                AddHandler Ctrl_所在地(i).Leave, AddressOf TextBox_Leave
            Next
            StatusBarLabel.Text = "登録データ読込中...しばらくお待ち下さい"
            Application.DoEvents() 'データベースへの読込中を表示させる

            ' Blanking all 500 slots first means slots past the last record hold empty strings
            ' rather than Nothing.
            For i As Integer = 0 To 499
                With Mデータ(i)
                    .CD = ""
                    .名称 = ""
                    .市町村名 = ""
                    .所在地 = ""
                End With
            Next

            '読込データをデータグリッドへ
            Dim Idx As Integer = 0
            ' Sorting by length and then by value puts unpadded numbers in numeric order, so "99"
            ' comes before "100".
            Cmd.CommandText = "SELECT * FROM [M_保険者番号（後期高齢者）] ORDER BY LEN(保険者番号),保険者番号"
            Rdr = Cmd.ExecuteReader
            Do Until Rdr.Read = False
                With Mデータ(Idx)
                    .CD = Rdr("保険者番号").ToString
                    .名称 = Rdr("保険者名").ToString
                    .市町村名 = Rdr("市町村名").ToString
                    .所在地 = Rdr("所在地").ToString
                End With
                Idx += 1
            Loop
            ' The reader is closed before Cmd runs anything else, because an open reader keeps the
            ' connection busy.
            Rdr.Close()

            ' Assigning the value the scroll bar already has raises no ValueChanged event, so at 0
            ' the handler is called directly to fill the rows.
            If VScrollBar.Value = 0 Then
                Call VScrollBar_ValueChanged(VScrollBar, Nothing)
            Else
                VScrollBar.Value = 0 'イベント動く
            End If

            StatusBarLabel.Text = ""

            txt_CD00.Focus()
        End With
    End Sub

    Private Sub M保険者番号_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                e.Handled = True '音なし
                ' On the last cell of the bottom row, Enter scrolls one record if more remain. For
                ' example, with Value 0 and Maximum 25, 25 > 19, so Value becomes 1 and focus goes
                ' to that row's code box.
                If Me.ActiveControl Is txt_所在地19 Then
                    If VScrollBar.Maximum > VScrollBar.Value + 19 Then
                        Call 明細格納()
                        VScrollBar.Value += 1
                        With txt_CD19
                            .Focus()
                            .SelectAll()
                        End With
                    Else
                        txt_所在地19.SelectAll()
                    End If
                Else
                    ' Moves forward through tab-stop controls, including nested ones, and wraps
                    ' around after the last one.
                    Call SelectNextControl(Me.ActiveControl, True, True, True, True)
                End If

            Case Keys.F12
                Call Btn_F12.PerformClick()

            Case Keys.Escape
                ' Escape closes the form only from the first code box at the top of the list.
                ' Anywhere else it scrolls back to the top and selects that box.
                If Me.ActiveControl Is txt_CD00 AndAlso VScrollBar.Value = 0 Then
                    Call Btn_ESC.PerformClick()
                Else
                    Call 明細格納()
                    VScrollBar.Value = 0
                    With txt_CD00
                        .Focus()
                        .SelectAll()
                    End With
                End If

        End Select
    End Sub

    Private Sub M保険者番号_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        Call 明細格納()

        'マウスホイールの回転量
        'ただし１カチは１２０の倍数
        Dim WheelVolume As Integer = CInt(Math.Floor(e.Delta * SystemInformation.MouseWheelScrollLines / 120))
        ' Maximum - (LargeChange - 1) is the highest value the scroll bar itself lets a user
        ' reach, so the wheel is clamped to the same limit.
        Dim SmallChangeValue As Integer = Me.VScrollBar.LargeChange - 1

        If WheelVolume > 0 Then '上スクロール
            If VScrollBar.Value - WheelVolume <= 0 Then
                VScrollBar.Value = 0
            Else
                VScrollBar.Value -= WheelVolume
            End If
        Else '下スクロール
            If VScrollBar.Value + Math.Abs(WheelVolume) >= VScrollBar.Maximum - SmallChangeValue Then
                VScrollBar.Value = VScrollBar.Maximum - SmallChangeValue
            Else
                VScrollBar.Value += Math.Abs(WheelVolume)
            End If
        End If
    End Sub

    Private Sub M保険者番号_Frm_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'データベース切断
        If Cmd IsNot Nothing Then
            ' The command is disposed before its connection is closed.
            Cmd.Dispose()
        End If
        If Cnn IsNot Nothing Then
            Cnn.Close()
            Cnn.Dispose()
        End If
        Me.Dispose()
    End Sub

End Class
