' Loads the fee master tables into this form's text boxes and lets the user move through them by
' keyboard. When the form is first shown, it checks the setup path, reads a data-source name from
' an INI file, opens an OLE DB connection held in Module_ALL, and runs one query per table through
' the shared Cmd/Rdr pair. Rows whose 料金FLG is 0 fill the plain control arrays, and any other flag
' fills the 労 arrays, at slots computed from each row's count or ID column. The key handlers step
' focus through fields and across the three tabs, and closing the form disposes the shared command
' and connection.
Imports System.Data.OleDb
Imports System.Text

Partial Public Class M料金参照
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole load in order: path, INI, connection, then each table, with DoEvents after
    ''' each status text so the label repaints during the blocking reads.
    ''' </summary>
    Private Sub M料金参照_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' End follows Close so the process stops at once and none of the loading below runs
        ' without a setup path.
        If Module_ALL.GetAppPath() = -1 Then
            MessageBox.Show("セットアップパスが取得できません。", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Close()
            End
        End If

        StatusBarLabel.Text = "INIファイル（DATA SOURCE） 読み込み中..."
        Application.DoEvents()
        Dim sb As New StringBuilder()
        ' The capacity, 10, is also passed as the buffer size, so the data-source name read back
        ' is bounded by it.
        sb.Capacity = 10
        Module_ALL.GetPrivateProfileString("DATASOURCE", "NAME", "", sb, sb.Capacity, Module_ALL.環境INI_Path)
        ' An empty result, whether the key is absent or blank, is treated as fatal, since the
        ' database path below is built from this name.
        If String.IsNullOrEmpty(sb.ToString()) Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Close()
            End
        End If

        StatusBarLabel.Text = "データベース接続中..."
        Application.DoEvents()
        Dim dblValue As Double
        Try
            ' The file path is DATA_Path followed directly by the INI name and the fixed file
            ' name; any failure building or opening the connection ends the program.
            Module_ALL.Cnn = New OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & Module_ALL.DATA_Path & sb.ToString() & "\鍼フォニー.dat;Jet OLEDB:Database Password=<DB_PASSWORD>;")
            Module_ALL.Cnn.Open()
            Module_ALL.Cmd = Module_ALL.Cnn.CreateCommand()
        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Close()
            End
        End Try

        StatusBarLabel.Text = "料金 読込中...しばらくお待ち下さい"
        Application.DoEvents()
        ' The sort by 料金FLG and then 術数 fixes the order of reading, so if two rows map to the same
        ' slots, the later one wins.
        Module_ALL.Cmd.CommandText = "SELECT * FROM [M_鍼灸料金] ORDER BY 料金FLG,術数"
        Module_ALL.Rdr = Module_ALL.Cmd.ExecuteReader()
        Dim idx As Integer
        While Module_ALL.Rdr.Read()
            idx = 0
            ' Only 術数 = 2 shifts to the second block of six slots; every other value, including
            ' unexpected ones, writes to slots 0 to 5.
            If Module_ALL.Rdr("術数") = 2 Then
                idx = 6
            End If
            If Module_ALL.Rdr("料金FLG") = 0 Then
                ' The arguments give zero decimals, a leading zero, no parentheses and digit
                ' grouping, so 1500 displays as "1,500". Example: 料金FLG 0, 術数 2, 訪問1 goes to
                ' Ctrl_H施術(2 + 6) = Ctrl_H施術(8).
                Ctrl_H施術(0 + idx).Text = FormatNumber(Module_ALL.Rdr("初回料金"), 0, TriState.True, TriState.False, TriState.True)
                Ctrl_H施術(1 + idx).Text = FormatNumber(Module_ALL.Rdr("通所"), 0, TriState.True, TriState.False, TriState.True)
                Ctrl_H施術(2 + idx).Text = FormatNumber(Module_ALL.Rdr("訪問1"), 0, TriState.True, TriState.False, TriState.True)
                Ctrl_H施術(3 + idx).Text = FormatNumber(Module_ALL.Rdr("訪問2"), 0, TriState.True, TriState.False, TriState.True)
                Ctrl_H施術(4 + idx).Text = FormatNumber(Module_ALL.Rdr("訪問3"), 0, TriState.True, TriState.False, TriState.True)
                Ctrl_H施術(5 + idx).Text = FormatNumber(Module_ALL.Rdr("訪問4"), 0, TriState.True, TriState.False, TriState.True)
                If Module_ALL.Rdr("術数") = 1 Then
                    ' Slot 12 sits past both six-slot blocks and is filled only from the 術数 = 1
                    ' row.
                    Ctrl_H施術(12).Text = FormatNumber(Module_ALL.Rdr("電療料金"), 0, TriState.True, TriState.False, TriState.True)
                End If
            Else
                ' Any nonzero 料金FLG, not just 1, lands in the 労 array with the same slot layout.
                Ctrl_H労施術(0 + idx).Text = FormatNumber(Module_ALL.Rdr("初回料金"), 0, TriState.True, TriState.False, TriState.True)
                Ctrl_H労施術(1 + idx).Text = FormatNumber(Module_ALL.Rdr("通所"), 0, TriState.True, TriState.False, TriState.True)
                Ctrl_H労施術(2 + idx).Text = FormatNumber(Module_ALL.Rdr("訪問1"), 0, TriState.True, TriState.False, TriState.True)
                Ctrl_H労施術(3 + idx).Text = FormatNumber(Module_ALL.Rdr("訪問2"), 0, TriState.True, TriState.False, TriState.True)
                Ctrl_H労施術(4 + idx).Text = FormatNumber(Module_ALL.Rdr("訪問3"), 0, TriState.True, TriState.False, TriState.True)
                Ctrl_H労施術(5 + idx).Text = FormatNumber(Module_ALL.Rdr("訪問4"), 0, TriState.True, TriState.False, TriState.True)
                If Module_ALL.Rdr("術数") = 1 Then
                    Ctrl_H労施術(12).Text = FormatNumber(Module_ALL.Rdr("電療料金"), 0, TriState.True, TriState.False, TriState.True)
                End If
            End If
        End While
        Module_ALL.Rdr.Close()

        Module_ALL.Cmd.CommandText = "SELECT * FROM [M_マッサージ料金] ORDER BY 料金FLG,部位数"
        Module_ALL.Rdr = Module_ALL.Cmd.ExecuteReader()
        Dim partIdx As Integer
        While Module_ALL.Rdr.Read()
            partIdx = 0
            ' Each part count from 1 to 5 gets its own block of six slots, at offset (部位数 − 1) ×
            ' 6; any value outside 2 to 5 falls back to offset 0.
            Select Case Module_ALL.Rdr("部位数")
                Case 2
                    partIdx = 6
                Case 3
                    partIdx = 12
                Case 4
                    partIdx = 18
                Case 5
                    partIdx = 24
            End Select
            If Module_ALL.Rdr("料金FLG") = 0 Then
                ' Example: 部位数 3 gives offset 12, so 訪問2 goes to Ctrl_M施術(3 + 12) = Ctrl_M施術(15).
                Ctrl_M施術(0 + partIdx).Text = FormatNumber(Module_ALL.Rdr("初回料金"), 0, TriState.True, TriState.False, TriState.True)
                Ctrl_M施術(1 + partIdx).Text = FormatNumber(Module_ALL.Rdr("通所"), 0, TriState.True, TriState.False, TriState.True)
                Ctrl_M施術(2 + partIdx).Text = FormatNumber(Module_ALL.Rdr("訪問1"), 0, TriState.True, TriState.False, TriState.True)
                Ctrl_M施術(3 + partIdx).Text = FormatNumber(Module_ALL.Rdr("訪問2"), 0, TriState.True, TriState.False, TriState.True)
                Ctrl_M施術(4 + partIdx).Text = FormatNumber(Module_ALL.Rdr("訪問3"), 0, TriState.True, TriState.False, TriState.True)
                Ctrl_M施術(5 + partIdx).Text = FormatNumber(Module_ALL.Rdr("訪問4"), 0, TriState.True, TriState.False, TriState.True)
                If Module_ALL.Rdr("部位数") = 1 Then
                    ' Slots 30 to 32 follow the five blocks (0 to 29) and take the add-on fees
                    ' from the 部位数 = 1 row only.
                    Ctrl_M施術(30).Text = FormatNumber(Module_ALL.Rdr("変形徒手料金"), 0, TriState.True, TriState.False, TriState.True)
                    Ctrl_M施術(31).Text = FormatNumber(Module_ALL.Rdr("温罨料金"), 0, TriState.True, TriState.False, TriState.True)
                    Ctrl_M施術(32).Text = FormatNumber(Module_ALL.Rdr("温電料金"), 0, TriState.True, TriState.False, TriState.True)
                End If
            Else
                Ctrl_M労施術(0 + partIdx).Text = FormatNumber(Module_ALL.Rdr("初回料金"), 0, TriState.True, TriState.False, TriState.True)
                Ctrl_M労施術(1 + partIdx).Text = FormatNumber(Module_ALL.Rdr("通所"), 0, TriState.True, TriState.False, TriState.True)
                Ctrl_M労施術(2 + partIdx).Text = FormatNumber(Module_ALL.Rdr("訪問1"), 0, TriState.True, TriState.False, TriState.True)
                Ctrl_M労施術(3 + partIdx).Text = FormatNumber(Module_ALL.Rdr("訪問2"), 0, TriState.True, TriState.False, TriState.True)
                Ctrl_M労施術(4 + partIdx).Text = FormatNumber(Module_ALL.Rdr("訪問3"), 0, TriState.True, TriState.False, TriState.True)
                Ctrl_M労施術(5 + partIdx).Text = FormatNumber(Module_ALL.Rdr("訪問4"), 0, TriState.True, TriState.False, TriState.True)
                If Module_ALL.Rdr("部位数") = 1 Then
                    Ctrl_M労施術(30).Text = FormatNumber(Module_ALL.Rdr("変形徒手料金"), 0, TriState.True, TriState.False, TriState.True)
                    Ctrl_M労施術(31).Text = FormatNumber(Module_ALL.Rdr("温罨料金"), 0, TriState.True, TriState.False, TriState.True)
                    Ctrl_M労施術(32).Text = FormatNumber(Module_ALL.Rdr("温電料金"), 0, TriState.True, TriState.False, TriState.True)
                End If
            End If
        End While
        Module_ALL.Rdr.Close()

        Module_ALL.Cmd.CommandText = "SELECT * FROM [M_往療料金] ORDER BY 料金FLG,料金ID"
        Module_ALL.Rdr = Module_ALL.Cmd.ExecuteReader()
        Dim rowIdx As Integer
        Dim rowIdx労 As Integer
        While Module_ALL.Rdr.Read()
            If Module_ALL.Rdr("料金FLG") = 0 Then
                rowIdx = 0
                ' 料金ID 2 maps to row 1; every other ID maps to row 0.
                If Module_ALL.Rdr("料金ID") = 2 Then
                    rowIdx = 1
                End If
                ' Distances use one decimal and no grouping, so 2 displays as "2.0" and 12.5 as
                ' "12.5".
                Ctrl_O開始(rowIdx).Text = FormatNumber(Module_ALL.Rdr("開始距離"), 1, TriState.True, TriState.False, TriState.False)
                Ctrl_O終了(rowIdx).Text = FormatNumber(Module_ALL.Rdr("終了距離"), 1, TriState.True, TriState.False, TriState.False)
                Ctrl_O料金(rowIdx).Text = FormatNumber(Module_ALL.Rdr("往療料金"), 0, TriState.True, TriState.False, TriState.True)
                If Module_ALL.Rdr("料金ID") = 1 Then
                    ' Row 2 of the fee array is not a distance band; it holds the special-area
                    ' surcharge taken from the 料金ID 1 row.
                    Ctrl_O料金(2).Text = FormatNumber(Module_ALL.Rdr("特別地域加算"), 0, TriState.True, TriState.False, TriState.True)
                End If
            Else
                rowIdx労 = 0
                If Module_ALL.Rdr("料金ID") = 2 Then
                    rowIdx労 = 1
                End If
                Ctrl_O労開始(rowIdx労).Text = FormatNumber(Module_ALL.Rdr("開始距離"), 1, TriState.True, TriState.False, TriState.False)
                Ctrl_O労終了(rowIdx労).Text = FormatNumber(Module_ALL.Rdr("終了距離"), 1, TriState.True, TriState.False, TriState.False)
                Ctrl_O労料金(rowIdx労).Text = FormatNumber(Module_ALL.Rdr("往療料金"), 0, TriState.True, TriState.False, TriState.True)
                If Module_ALL.Rdr("料金ID") = 1 Then
                    Ctrl_O労料金(2).Text = FormatNumber(Module_ALL.Rdr("特別地域加算"), 0, TriState.True, TriState.False, TriState.True)
                End If
            End If
        End While
        Module_ALL.Rdr.Close()

        StatusBarLabel.Text = "施術報告書料金 読込中...しばらくお待ち下さい"
        Application.DoEvents()
        Module_ALL.Cmd.CommandText = "SELECT 月度,施術報告書交付料 FROM [M_管理]"
        Module_ALL.Rdr = Module_ALL.Cmd.ExecuteReader()
        ' Only the first row of M_管理 is used. With no rows, M月度, the month label and the report
        ' fee are left as they were.
        If Module_ALL.Rdr.HasRows Then
            Module_ALL.Rdr.Read()
            ' The month value is normalised to a yyyy/MM/dd string in Module_ALL.M月度, where other
            ' code can read it; the label below parses it back.
            Module_ALL.M月度 = DateTime.Parse(CStr(Module_ALL.Rdr("月度"))).ToString("yyyy/MM/dd")
            ' "ggy" formats the era and year through CI_jaJP, and the month is appended as a plain
            ' number.
            lbl_当月度.Text = " [ " & DateTime.Parse(Module_ALL.M月度).ToString("ggy", Module_ALL.CI_jaJP) & "年" & CStr(DateTime.Parse(Module_ALL.M月度).Month) & "月分 ]"
            txt_交付料.Text = FormatNumber(Module_ALL.Rdr("施術報告書交付料"), 0, TriState.True, TriState.False, TriState.True)
        End If
        Module_ALL.Rdr.Close()

        StatusBarLabel.Text = "端数処理　読込中...しばらくお待ちください"
        Application.DoEvents()
        ' Index 2 is the default for both rounding combos; it is kept when the stored setting
        ' comes back as -1 or lower.
        comb_端数日.SelectedIndex = 2
        comb_端数月.SelectedIndex = 2
        dblValue = Module_ALL.余白設定読込("保険請求端数処理", "DAY", 0)
        If dblValue > -1 Then
            ' CInt rounds a fractional setting to the nearest integer; the result must be a valid
            ' index for the combo's item list.
            comb_端数日.SelectedIndex = CInt(dblValue)
        End If
        dblValue = Module_ALL.余白設定読込("保険請求端数処理", "MONTH", 0)
        If dblValue > -1 Then
            comb_端数月.SelectedIndex = CInt(dblValue)
        End If

        StatusBarLabel.Text = ""
        ' Loading ends with the first acupuncture fee focused and selected, which is also where
        ' Escape sends focus on tab 0.
        txt_H施術0.Focus()
        txt_H施術0.SelectAll()
    End Sub

    ''' <summary>
    ''' Enter walks focus forward, and on the last field of each tab it switches tabs instead: 0 to
    ''' 1, 1 to 2, and 2 back to 0.
    ''' </summary>
    Private Sub M料金参照_KeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Return
                e.Handled = True
                If Me.ActiveControl Is txt_H労施術12 Then
                    TabControl.SelectedIndex = 1
                ElseIf Me.ActiveControl Is txt_M労施術32 Then
                    TabControl.SelectedIndex = 2
                ElseIf Me.ActiveControl Is txt_労往療2 Then
                    TabControl.SelectedIndex = 0
                Else
                    ' The arguments select forward, tab-stop controls only, descending into
                    ' containers, wrapping at the end.
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                End If
            Case Keys.F12
                Btn_F12.PerformClick()
            Case Keys.Escape
                ' Escape toggles focus between the current tab's first field and txt_交付料; pressing
                ' it while txt_交付料 has focus closes the form. So from a middle field, three
                ' presses close it.
                If Me.ActiveControl Is txt_交付料 Then
                    Close()
                    Exit Sub
                End If
                Select Case TabControl.SelectedIndex
                    Case 0
                        If Me.ActiveControl Is txt_H施術0 Then
                            txt_交付料.Focus()
                        Else
                            txt_H施術0.Focus()
                        End If
                    Case 1
                        If Me.ActiveControl Is txt_M施術0 Then
                            txt_交付料.Focus()
                        Else
                            txt_M施術0.Focus()
                        End If
                    Case 2
                        If Me.ActiveControl Is txt_往療0 Then
                            txt_交付料.Focus()
                        Else
                            txt_往療0.Focus()
                        End If
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Swallows the carriage-return character so Enter, already handled in KeyDown, is not also
    ''' delivered as a key press to the focused control.
    ''' </summary>
    Private Sub MyBase_Frm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Cmd and Cnn are module-level and are disposed here, but the Module_ALL fields still refer to
    ''' the disposed objects after this.
    ''' </summary>
    Private Sub M料金参照_Frm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Module_ALL.Cmd IsNot Nothing Then
            Module_ALL.Cmd.Dispose()
        End If
        If Module_ALL.Cnn IsNot Nothing Then
            Module_ALL.Cnn.Close()
            Module_ALL.Cnn.Dispose()
        End If
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Uses the same Close path as Escape, so the FormClosed cleanup runs either way.
    ''' </summary>
    Private Sub Btn_ESC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_ESC.Click
        Close()
    End Sub
End Class
