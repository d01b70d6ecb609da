' Lists the month folders under DATA_Path in a combo box, centred on the current month M月度, and
' switches to the chosen month. Load builds up to 13 entries: the selected month, up to six older
' and up to six newer. The switch button writes the chosen month as yyyyMM to the INI file,
' updates 月度切替FLG and Dataフォルダ, calls M管理取得 and closes.
Imports System.IO

Public Class 月度切替Dialog
    Private Sub 月度切替_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '月度一覧を取得
        Dim di As IO.DirectoryInfo = New IO.DirectoryInfo(DATA_Path)
        Dim di_AryList As IO.DirectoryInfo() = di.GetDirectories()
        ' 名前順（古い月度から）に並べる
        Array.Sort(di_AryList, Function(a, b) String.CompareOrdinal(a.Name, b.Name))
        ' With no month folders, the combo stays unbound.
        If di_AryList.Length = 0 Then
            Exit Sub
        End If

        'フォルダ名称取得(000000は除く)
        Dim di_List(di_AryList.Length - 1) As String
        For i As Integer = 0 To di_AryList.Length - 1
            ' The 000000 folder's slot stays Nothing and is skipped later.
            If di_AryList(i).Name <> "000000" Then
                '2020/04/01
                di_List(i) = di_AryList(i).Name.Substring(0, 4) & "/" & di_AryList(i).Name.Substring(4, 2) & "/" & "01"
            End If
        Next

        Dim AryList1(12) As String '12ヶ月＋現在の月度　の配列
        Dim i_cnt As Integer = 0
        Dim idx As Integer = 0
        Dim sel_idx As Integer

        '選択されている月度を取得  
        sel_idx = Array.IndexOf(di_List, M月度)
        ' M月度 must be in yyyy/MM/01 form to match; otherwise the newest folder is used.
        If sel_idx < 0 Then
            sel_idx = di_AryList.Length - 1
        End If

        '古い月度の名称を取得し、AryList1の後ろへ詰める 
        For i As Integer = sel_idx To 0 Step -1
            AryList1(i_cnt) = di_List(i)
            i_cnt = i_cnt + 1
            idx = idx + 1
            ' With sel_idx = 10 this takes indices 10 down to 4, which is 7 entries. The next loop
            ' takes at most 11 to 16. That gives 13 in total, exactly filling AryList1(0 To 12).
            If idx > 6 Then '現在の月含め7個表示
                Exit For
            End If
        Next

        '新しい月度の名称を取得し、AryList1の後ろへ詰める　　
        idx = 1
        For i As Integer = sel_idx + 1 To di_List.Length - 1
            AryList1(i_cnt) = di_List(i)
            i_cnt = i_cnt + 1
            idx = idx + 1
            If idx > 6 Then
                Exit For
            End If
        Next

        '昇順ソート
        System.Array.Sort(AryList1)

        'DataTable定義
        Dim DT_Table As DataTable = New DataTable()
        DT_Table.Columns.Add("ID", GetType(String))
        DT_Table.Columns.Add("月度", GetType(String))

        'DataTable　ー＞　Cmb_月度
        Dim Index As Integer
        ' Walking from the end puts the newest month at the top of the list.
        For Index = 12 To 0 Step -1 '新しい月度から積み上げ昇順

            If AryList1(Index) Is Nothing = False Then

                Dim DT_Row As DataRow = DT_Table.NewRow
                DT_Row("ID") = AryList1(Index)
                DT_Row("月度") = Date.Parse(AryList1(Index)).ToString("ggy", CI_jaJP) & "年" & Date.Parse(AryList1(Index)).Month & "月度"
                DT_Table.Rows.Add(DT_Row)

            End If
        Next Index
        DT_Table.AcceptChanges()

        Cmb_月度.DataSource = DT_Table
        Cmb_月度.DisplayMember = "月度"  '表示名称
        Cmb_月度.ValueMember = "ID"   '値

        '現在の月度を初期表示する。
        If String.IsNullOrEmpty(M月度) = False Then
            Cmb_月度.SelectedValue = M月度
        End If

    End Sub
    Private Sub Btn_ESC_Click(sender As Object, e As EventArgs) Handles Btn_ESC.Click
        Me.Close()
    End Sub

    Private Sub Btn_月度切替_Click(sender As Object, e As EventArgs) Handles Btn_月度切替.Click
        Dim Atoday As String
        If String.IsNullOrEmpty(CStr(Cmb_月度.SelectedValue)) Then
            Exit Sub
        End If
        ' Converts yyyy/MM/01 back to yyyyMM, the folder-name form.
        Atoday = Date.Parse(CStr(Cmb_月度.SelectedValue)).ToString("yyyyMM") 'DATE型のままだとINIファイルに書き込めない

        ToolStripStatusLabel.Text = "INIファイル（DATASOURCE・NAME)変更中..."
        w_RC = -1
        w_RC = WritePrivateProfileString("DATASOURCE", "NAME", Atoday, 環境INI_Path)
        ' WritePrivateProfileString returns 0 on failure. The dialog then stays open and no
        ' globals change.
        If w_RC = 0 Then

            MessageBox.Show("月度切替(INIファイル更新)にてエラーが発生しました。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        End If

        月度切替FLG = Atoday
        ' Dataフォルダ must be set before M管理取得 runs.
        Dataフォルダ = 月度切替FLG
        Call M管理取得()

        ToolStripStatusLabel.Text = ""
        Me.Close()

    End Sub

End Class
