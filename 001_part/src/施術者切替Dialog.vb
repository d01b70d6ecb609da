' Lets the user choose a practitioner from M_機関 and makes that choice the current one. On load, it
' opens the shared connection Cnn to the Access data file and reads IDs and names into a keyed
' DataTable bound to the combo box. Switching first writes the new ID to the INI PERSON/NO key,
' then updates M_管理 and the main menu label through the Cmd created at load. Closing disposes Cmd
' and closes Cnn, so Load must have set both.
Imports System.Data.OleDb
Public Class 施術者切替Dialog

    '------------------------------------------------------------------
    ' フォームロード時
    '------------------------------------------------------------------
    Private Sub 施術者切替_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Local Table宣言・作成（施術者テーブル）
        Dim dt_Sousa As New DataTable
        Dim pkc_Sousa As DataColumn

        ' Table列の定義 (データ列の型 (型) を規定できます)
        pkc_Sousa = dt_Sousa.Columns.Add("ID", System.Type.GetType("System.Int32"))
        dt_Sousa.Columns.Add("施術者名", System.Type.GetType("System.String"))

        ' 主キー(ID)設定
        dt_Sousa.PrimaryKey = New DataColumn() {pkc_Sousa}

        ' ●MDB接続
        Cnn = New OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & DATA_Path & Dataフォルダ & "\鍼フォニー.dat;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
        Cnn.Open()

        ' 施術者呼出--------------------------------------------------------------------------------
        Cmd = Cnn.CreateCommand
        Cmd.CommandText = "SELECT 機関ID,施術者名 FROM [M_機関] ORDER BY 機関ID"
        Rdr = Cmd.ExecuteReader()

        While Rdr.Read()
            Dim dr As DataRow = dt_Sousa.NewRow
            dr("ID") = Rdr("機関ID")
            dr("施術者名") = Rdr("施術者名").ToString
            ' ID is the primary key, so a repeated 機関ID from the query makes Rows.Add throw.
            dt_Sousa.Rows.Add(dr)
        End While
        Rdr.Close()
        dt_Sousa.AcceptChanges()    ' 更新
        Cmb_施術者.DataSource = dt_Sousa
        Cmb_施術者.DisplayMember = "施術者名"
        Cmb_施術者.ValueMember = "ID"
        ' Preselects the row whose ID equals the current M機関ID.
        Cmb_施術者.SelectedValue = M機関ID
        '-------------------------------------------------------------------------------------------

    End Sub

    '------------------------------------------------------------------
    ' フォームクローズ時（終了処理）
    '------------------------------------------------------------------
    Private Sub 施術者切替_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The command and connection opened in Load are released here, whichever button closed the
        ' form.
        Cmd.Dispose()
        Cnn.Close()
        Cnn.Dispose()
    End Sub

    '------------------------------------------------------------------
    ' [戻る]ボタンクリック
    '------------------------------------------------------------------
    Private Sub Btn_ESC_Click(sender As Object, e As EventArgs) Handles Btn_ESC.Click
        Me.Close()
    End Sub

    '------------------------------------------------------------------
    ' [施術者切替]ボタンクリック
    '------------------------------------------------------------------
    Private Sub Btn_施術者切替_Click(sender As Object, e As EventArgs) Handles Btn_施術者切替.Click

        ' 変数初期化
        Dim w_旧機関ID As Integer = M機関ID
        M機関ID = Integer.Parse(CStr(Cmb_施術者.SelectedValue))

        ' ●INIファイル（PERSONセクション書込）キーOS
        Me.ToolStripStatusLabel.Text = "INIファイル（PERSON・NO)変更中..."
        w_RC = -1
        w_RC = WritePrivateProfileString("PERSON", "NO", CStr(M機関ID), 環境INI_Path)
        ' The Win32 call returns zero on failure; the ID is rolled back and neither M_管理 nor the
        ' label changes.
        If w_RC = 0 Then
            M機関ID = w_旧機関ID
            MessageBox.Show("施術者切替(INIファイル更新)にてエラーが発生しました。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Exit Sub
        End If

        ' ●管理マスタの機関ID更新
        Me.ToolStripStatusLabel.Text = " 管理マスタ・施術情報 更新中...しばらくお待ち下さい"
        ' Lets the status label repaint before the update runs.
        Application.DoEvents()
        ' 管理マスタ
        Cmd.CommandText = "UPDATE [M_管理] SET" & " 機関ID=" & M機関ID
        Cmd.ExecuteNonQuery()

        ' Personラベル表示
        メインメニュー.lbl_施術者名.Text = "（施術者） " & Cmb_施術者.Text

        ' 終了処理
        Me.Close()

    End Sub

End Class
