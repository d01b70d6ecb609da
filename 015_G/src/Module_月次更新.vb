Imports System.Data.OleDb
Imports System.Text

Module Module_月次更新

    ''' <summary>
    ''' 更新先の月度（開いている月度の翌月の1日）。フォームのロードで決まり、フォルダ名は yyyyMM。
    ''' </summary>
    Public z更新月 As Date

    '開いている月度のデータベースを翌月のフォルダにコピーし、翌月のカレンダー用に初期化する
    Public Sub 更新開始()
        With 月次更新

            .ToolStripStatusLabel.Text = " データベース コピー中..."
            Application.DoEvents()

            Dim 更新元 As New StringBuilder
            更新元.Capacity = 10
            GetPrivateProfileString("DATASOURCE", "NAME", "", 更新元, 更新元.Capacity, 環境INI_Path)
            Dim 更新先 As String = DATA_Path & z更新月.ToString("yyyyMM")

            ' The open month's file is copied closed, and the copy becomes the connection.
            Cmd.Dispose()
            Cnn.Close()
            Cnn.Dispose()
            ' CreateDirectory does nothing if the folder already exists, so a rerun can reach the
            ' copy step.
            System.IO.Directory.CreateDirectory(更新先)
            OLETxn = Nothing

            Try
                ' File.Copy without the overwrite flag throws if the new month already has a data
                ' file, and that goes to the Catch below.
                System.IO.File.Copy(DATA_Path & 更新元.ToString & "\鍼フォニー.dat", 更新先 & "\鍼フォニー.dat")
                Cnn = New OleDbConnection( _
                            "PROVIDER=Microsoft.ACE.OLEDB.12.0;" & _
                            "DATA SOURCE=" & 更新先 & "\鍼フォニー.dat;" & _
                            "Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
                Cnn.Open()
                Cmd = Cnn.CreateCommand

                ' Every change to the copy runs in one transaction, so a failure leaves the copied
                ' file as it was before it is deleted.
                OLETxn = Cnn.BeginTransaction()
                Cmd.Transaction = OLETxn

                .ToolStripStatusLabel.Text = " 管理マスタ（月度） 更新中..."
                Application.DoEvents()

                Cmd.Parameters.Clear()
                Cmd.Parameters.AddWithValue("@月度", z更新月)
                ' There is no WHERE clause, so every row of M_管理 gets the new month.
                Cmd.CommandText = "UPDATE [M_管理] SET 月度=?"
                Cmd.ExecuteNonQuery()

                ' The age counts to the last day of the new month, as 患者コピー does; a birth date
                ' that is not a date gives 0.
                .ToolStripStatusLabel.Text = " 患者データ 更新中..."
                Application.DoEvents()

                Dim 年齢 As New List(Of KeyValuePair(Of String, Integer))
                ' The month text and its day count are joined and then converted to a number, so
                ' May 2024 gives "202405" & "31" = 20240531.
                Dim YYYYMM As Integer = z更新月.ToString("yyyyMM") & DateTime.DaysInMonth(z更新月.Year, z更新月.Month)
                Cmd.Parameters.Clear()
                Cmd.CommandText = "SELECT * FROM [Q_Z月次更新（年齢更新）]"
                ' The ages are read into a list first because the same command runs the updates,
                ' and it cannot do that while this reader is open.
                Rdr = Cmd.ExecuteReader
                While Rdr.Read
                    Dim 生年月 As Integer = 0
                    Dim 生年月日 As String = Format(Rdr!年, "0000") & "/" & Format(Rdr!月, "00") & "/" & Format(Rdr!日, "00")
                    ' Subtracting two yyyyMMdd numbers and dividing by 10000 gives whole years:
                    ' (20240531 - 19800615) \ 10000 = 439916 \ 10000 = 43.
                    If IsDate(生年月日) = True Then
                        生年月 = (YYYYMM - Integer.Parse(Date.Parse(生年月日).ToString("yyyyMMdd"))) \ 10000
                    End If
                    年齢.Add(New KeyValuePair(Of String, Integer)(Rdr("患者ID").ToString, 生年月))
                End While
                Rdr.Close()

                ' Each patient gets the new age and month, and the receipt fields and flags are
                ' reset for the new month.
                For Each kv In 年齢
                    Cmd.Parameters.Clear()
                    Cmd.Parameters.AddWithValue("@年齢", kv.Value)
                    Cmd.Parameters.AddWithValue("@集計月度", z更新月)
                    Cmd.Parameters.AddWithValue("@患者ID", kv.Key)
                    Cmd.CommandText = "" &
                        "UPDATE [E_患者シート] SET " &
                        "年齢=?," &
                        "集計月度=?," &
                        "[領収書（年号）]=''," &
                        "[領収書（年）]=''," &
                        "[領収書（月）]=''," &
                        "[領収書（日）]=''," &
                        "[領収書（材料代）]=0," &
                        "[領収書（その他）]=0," &
                        "[領収書（その他名称）]=''," &
                        "[返戻FLG]=0," &
                        "[初検料FLG]=0" &
                        " WHERE (患者ID=?)"
                    Cmd.ExecuteNonQuery()
                Next
                Cmd.Parameters.Clear()

                ' This has no WHERE clause either, so every injury row is reset.
                Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET 施術経過所見='',加療期間許可FLG=0,施術報告書交付FLG=0,[施術報告書（平均）]='',[交付日（年号）]='',[交付日（年）]=0, [交付日（月）]=0, [交付日（日）]=0"
                Cmd.ExecuteNonQuery()

                '施術カレンダー（日ごとの施術）は新しい月度では空
                .ToolStripStatusLabel.Text = " 施術カレンダー 初期化中..."
                Application.DoEvents()
                Cmd.CommandText = "DELETE FROM [E_患者シート（施術）]"
                Cmd.ExecuteNonQuery()

                ' The INI file is switched to the new month only after this commit succeeds.
                OLETxn.Commit()

            Catch ex As Exception
                ' The reader may still be open if the failure happened while reading ages.
                If Rdr IsNot Nothing AndAlso Not Rdr.IsClosed Then Rdr.Close()
                If OLETxn IsNot Nothing Then
                    OLETxn.Rollback() 'キャンセル
                End If
                ' The copied file is closed so it can be deleted.
                Cnn.Close()
                ' Without the file the caller reports the update as failed and removes the folder.
                System.IO.File.Delete(更新先 & "\鍼フォニー.dat")
                MessageBox.Show("エラーが発生しました。月次更新を中断します。" & vbCrLf & ex.Message, "更新エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Exit Sub skips the INI write, so the month that was open stays the open month.
                Exit Sub
            End Try

            '更新した月度を開く月度にする（メインメニューが読む）
            WritePrivateProfileString("DATASOURCE", "NAME", z更新月.ToString("yyyyMM"), 環境INI_Path)

        End With
    End Sub

End Module
