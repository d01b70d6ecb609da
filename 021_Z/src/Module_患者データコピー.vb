' Copies one patient's records, read through Cmd, into the database behind zCnn under the target
' patient ID held in z患者ID. 患者コピー実行 reads the target's month from its management table, then,
' inside one transaction, deletes the target ID's rows from six patient tables and refills five of
' them through レコート追加 from the source rows of m患者ID. It then recalculates the age and resets the
' receipt and report fields. Both IDs and the open connections and commands must be set before the
' call, and any failure inside the transaction rolls back every change.
Imports System.Data.OleDb

Module Module_患者データコピー

    Public zCnn As OleDbConnection
    Public zCmd As OleDbCommand
    ''' <summary>
    ''' m患者ID selects the source rows read through Cmd; z患者ID is the ID cleared from and written
    ''' into the target tables.
    ''' </summary>
    Public m患者ID As String
    Public z患者ID As String

    Public Sub 患者コピー実行()
        With 患者コピー

            .ToolStripStatusLabel.Text = " 管理マスタ（月度）取得中..."
            Application.DoEvents()

            zCmd.CommandText = "SELECT 月度 FROM [M_管理]"
            ' Runs before the transaction and outside the Try, so a missing or unparsable month is
            ' raised to the caller instead of reaching the error box below.
            Dim 月度 As Date = Date.Parse(Convert.ToString(zCmd.ExecuteScalar)).ToString("yyyy/MM/dd")

            Try
                OLETxn = zCnn.BeginTransaction()
                ' The transaction is set on zCmd once; レコート追加 reuses this same command, so its
                ' inserts join the transaction.
                zCmd.Transaction = OLETxn


                .ToolStripStatusLabel.Text = " 患者データ 追加中..."
                Application.DoEvents()

                zCmd.Parameters.Clear()
                ' One positional parameter serves all six DELETEs, because only CommandText
                ' changes between them.
                zCmd.Parameters.AddWithValue("@患者ID", z患者ID)
                zCmd.CommandText = "DELETE FROM [E_患者シート] WHERE (患者ID=?)"
                zCmd.ExecuteNonQuery()
                zCmd.CommandText = "DELETE FROM [E_患者シート（往療）] WHERE (患者ID=?)"
                zCmd.ExecuteNonQuery()
                ' This table is cleared but not refilled below, so the target ends with no rows in
                ' it.
                zCmd.CommandText = "DELETE FROM [E_患者シート（施術）] WHERE (患者ID=?)"
                zCmd.ExecuteNonQuery()
                zCmd.CommandText = "DELETE FROM [E_患者シート（傷病）] WHERE (患者ID=?)"
                zCmd.ExecuteNonQuery()
                zCmd.CommandText = "DELETE FROM [E_患者シート（人体図）] WHERE (患者ID=?)"
                zCmd.ExecuteNonQuery()
                zCmd.CommandText = "DELETE FROM [E_患者シート（保険証）] WHERE (患者ID=?)"
                zCmd.ExecuteNonQuery()

                レコート追加("E_患者シート")
                レコート追加("E_患者シート（往療）")
                レコート追加("E_患者シート（傷病）")
                レコート追加("E_患者シート（人体図）")
                レコート追加("E_患者シート（保険証）")


                ' If no row is found or the stored birth date is invalid, the age stays 0 and is
                ' still written.
                Dim 生年月 As Integer = 0
                ' Re-added because レコート追加 clears zCmd.Parameters when it finishes; this parameter
                ' then stays bound through both UPDATEs until after the injury update.
                zCmd.Parameters.Clear()
                zCmd.Parameters.AddWithValue("@患者ID", z患者ID)
                zCmd.CommandText = "SELECT * FROM [Q_Z月次更新（年齢更新）] WHERE (患者ID=?)"
                Rdr = zCmd.ExecuteReader
                If Rdr.HasRows = True Then
                    Rdr.Read()
                    ' Builds a yyyyMMdd integer for the last day of the month by appending
                    ' DaysInMonth to yyyyMM.
                    Dim YYYYMM As Integer = 月度.ToString("yyyyMM") & DateTime.DaysInMonth(月度.Year, 月度.Month)
                    Dim 生年月日 As String = Format(Rdr!年, "0000") & "/" & Format(Rdr!月, "00") & "/" & Format(Rdr!日, "00")
                    ' Integer-dividing the difference of the two yyyyMMdd values by 10000 gives
                    ' completed years, because a birthday later in the year than the month end
                    ' makes the month-day digits borrow one from the year digits.
                    If IsDate(生年月日) = True Then
                        生年月 = YYYYMM - Integer.Parse(Date.Parse(生年月日).ToString("yyyyMMdd"))
                        生年月 = 生年月 \ 10000
                    End If
                End If
                Rdr.Close()


                .ToolStripStatusLabel.Text = " 患者データ 更新中..."
                Application.DoEvents()
                ' Only 患者ID stays a parameter; the age and month are concatenated in, and the
                ' receipt fields and flags are reset on the copied row.
                zCmd.CommandText = "" &
                    "UPDATE [E_患者シート] SET " &
                    "年齢=" & 生年月 & "," &
                    "集計月度='" & 月度 & "'," &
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
                zCmd.ExecuteNonQuery()


                ' Applies the same pattern to the injury rows, clearing progress notes, report
                ' flags and issue-date parts; parameters are cleared only after this last use.
                zCmd.CommandText = "UPDATE [E_患者シート（傷病）] SET 施術経過所見='',加療期間許可FLG=0,施術報告書交付FLG=0,[施術報告書（平均）]='',[交付日（年号）]='',[交付日（年）]=0, [交付日（月）]=0, [交付日（日）]=0 WHERE (患者ID=?)"
                zCmd.ExecuteNonQuery()
                zCmd.Parameters.Clear()

                OLETxn.Commit()

            Catch ex As Exception
                ' A failure during a read can leave the shared reader open, and it must be closed
                ' before anything reuses Rdr.
                If Rdr IsNot Nothing AndAlso Not Rdr.IsClosed Then
                    Rdr.Close()
                End If
                zCmd.Parameters.Clear()
                ' Cmd is cleared as well, since a failure inside レコート追加 leaves its source
                ' parameter bound.
                Cmd.Parameters.Clear()
                If OLETxn IsNot Nothing Then
                    OLETxn.Rollback() 'キャンセル
                End If
                MessageBox.Show("エラーが発生しました。保存処理を中断します。" & vbCrLf & ex.Message, "保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Err.Clear()        'エラーオブジェクトをクリア
                ' Leaving here skips the success message, so it appears only after a commit.
                Exit Sub  '中止する
            End Try

            MessageBox.Show("患者データをコピーしました。" & vbCrLf & vbCrLf & " 【患者IDは " & z患者ID & " です】", "患者コピー", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End With
    End Sub

    Private Sub レコート追加(Tbll名 As String)
        Dim Flds As String = ""
        Dim data As String = ""

        Cmd.Parameters.Clear()
        Cmd.Parameters.AddWithValue("@患者ID", m患者ID)
        Cmd.CommandText = "SELECT * FROM [" & Tbll名 & "] WHERE (患者ID=?)"
        Rdr = Cmd.ExecuteReader
        ' A source with no rows inserts nothing, leaving the just-cleared target table empty for
        ' that patient.
        While Rdr.Read
            Flds = ""
            data = ""
            zCmd.Parameters.Clear()
            For i As Integer = 0 To Rdr.FieldCount - 1
                Flds &= Rdr.GetName(i)
                data &= "?"
                ' The 患者ID column takes z患者ID instead of the source value so the copied rows
                ' belong to the target patient; every other value passes through unchanged.
                If Rdr.GetName(i) = "患者ID" Then
                    zCmd.Parameters.AddWithValue("@p" & i, z患者ID)
                Else
                    zCmd.Parameters.AddWithValue("@p" & i, Rdr(i))
                End If
                If i < Rdr.FieldCount - 1 Then
                    Flds &= ","
                    data &= ","
                End If
            Next

            zCmd.CommandText = "INSERT INTO [" & Tbll名 & "](" & Flds & ") VALUES(" & data & ")"
            zCmd.ExecuteNonQuery()
        End While
        ' Closing Rdr and clearing both parameter lists leaves the shared objects ready for the
        ' next table; the caller relies on this and re-adds its own parameter.
        Rdr.Close()
        Cmd.Parameters.Clear()
        zCmd.Parameters.Clear()

    End Sub


End Module
