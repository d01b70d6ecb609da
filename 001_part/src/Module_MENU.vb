Imports System.Data.OleDb

''' <summary>
''' メインメニューと各ダイアログが共有する月度情報。（プログラムの起動・終了は Module_UPDATE）
''' </summary>
Module Module_MENU

    ''' <summary>月度切替Dialog で切り替えた月度フォルダ名（yyyyMM）。切り替えなければ空。</summary>
    Public 月度切替FLG As String = ""
    ''' <summary>開いている月度のフォルダ名（yyyyMM）。DATA_Path の下。</summary>
    Public Dataフォルダ As String = ""
    ''' <summary>最新の月度フォルダ（フルパス）。月次更新はこの月度でのみ行える。</summary>
    Public 最終月度 As String = ""

    ''' <summary>
    ''' 月度のデータベースから Q_施術者 の先頭行を読み、M月度とメインメニューの見出・施術者名を設定する。
    ''' データベースを開けない、または行がない時はメッセージの後 False を返す。
    ''' </summary>
    Public Function M管理取得() As Boolean
        Try
            ' Opens the month database named by DATA_Path and Dataフォルダ, so the folder must be set
            ' first; Cnn and Cmd are the shared fields, not locals.
            Cnn = New OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & DATA_Path & Dataフォルダ & "\鍼フォニー.dat" &
                                      ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            Cnn.Open()
            Cmd = Cnn.CreateCommand
        Catch ex As Exception
            MessageBox.Show("データベース接続に失敗しました。(" & Dataフォルダ & ")" & vbCrLf &
                            "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' On failure nothing is read, and the header labels keep their previous text.
            Return False
        End Try

        Cmd.CommandText = "SELECT * FROM [Q_施術者]"
        ' The reader stays open until the labels are filled, because they read Rdr.Item directly.
        Rdr = Cmd.ExecuteReader()
        If Not Rdr.Read() Then
            ' Reader and connection are closed before the message box, so the file isn't held
            ' while the message is shown.
            Rdr.Close()
            Cnn.Close()
            MessageBox.Show("【管理マスタ】に不備があります。システムを起動できません。", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        ' 先頭行のみ使用
        M月度 = DateTime.Parse(Rdr.Item("月度")).ToString("yyyy/MM/dd")
        メインメニュー.lbl_見出.Text = "鍼フォニー [" & DateTime.Parse(M月度).ToString("ggy", CI_jaJP) & "年 " &
                                     DateTime.Parse(M月度).Month & "月度]"
        メインメニュー.lbl_施術者名.Text = "（施術者） " & Rdr.Item("施術者名").ToString
        ' On success the connection is closed as well; M月度 is kept as "yyyy/MM/dd" text and parsed
        ' again for the heading.
        Rdr.Close()
        Cnn.Close()
        Return True
    End Function

End Module
