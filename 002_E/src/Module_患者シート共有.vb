''' <summary>
''' Shares one instance of each patient sub-sheet form and moves data between them, the main 患者シート
''' form, the database and the report dataset. データ保存 runs inside one transaction on the shared Cmd.
''' It deletes every row for the current patient from six E_患者シート tables, reinserts them from the
''' forms, and registers new master entries along the way. 印刷シート設定 resets the F_ and Z_ globals,
''' derives treatment flags and the visit and per-day arrays from the forms, then calls the
''' aggregation routines. レセプト印刷データ作成 must run after it, because it reads those globals and adds one
''' row to each of six report tables in repDataSet.
''' </summary>
Module Module_患者シート共有
    ''' <summary>
    ''' Sixteen visit-content slots, indices 0 to 15, because a VB array declaration gives the upper
    ''' bound rather than the length.
    ''' </summary>
    Public 往療Gd内容(15) As 往療内容
    ''' <summary>
    ''' Receipt date parts kept as strings between screens; データ保存 doubles any single quote in each
    ''' before splicing it into the INSERT text, and an empty string is stored as-is.
    ''' </summary>
    Public K領収書年号 As String = ""
    Public K領収書年 As String = ""
    Public K領収書月 As String = ""
    Public K領収書日 As String = ""
    ''' <summary>
    ''' Receipt other-amount as text; データ保存 strips commas and parses it, so "1,500" is stored as
    ''' 1500 and an empty value as 0, while any other non-numeric text throws and rolls the whole
    ''' save back.
    ''' </summary>
    Public K領収書その他 As String = ""
    ''' <summary>
    ''' Stored with its quotes doubled, like the date parts above.
    ''' </summary>
    Public K領収書その他名称 As String = ""
    ''' <summary>
    ''' Spliced as a bare number into the 申請者名印字FLG column on each save.
    ''' </summary>
    Public K申請者名印字FLG As Integer = 0
    ''' <summary>
    ''' Onset-date baseline for change detection; these start as Nothing and データ保存 replaces them
    ''' with the trimmed 傷病シート values only after a committed save, so a failed save keeps the old
    ''' baseline.
    ''' </summary>
    Public K発病年号 As String
    Public K発病年 As String
    Public K発病月 As String
    Public K発病日 As String
    ''' <summary>
    ''' Written unchanged into the 加療期間許可FLG column of the 傷病 row on each save.
    ''' </summary>
    Public K加療期間許可FLG As Integer = 0

    ''' <summary>
    ''' One visit-content entry: grid row, previous home name, address, distance and visit count.
    ''' </summary>
    Public Structure 往療内容
        Dim 行 As Int32
        Dim 前患家名 As String
        Dim 住所 As String
        Dim 距離 As Decimal
        Dim 回数 As Int32
    End Structure

    ''' <summary>
    ''' Each sub-sheet form is created once when the module is first used, so every method below
    ''' reads the very controls the user edits rather than fresh copies.
    ''' </summary>
    Public F施術シート As New 施術シート
    Public F傷病シート As New 傷病シート
    Public F保険証シート As New 保険証シート
    Public F報告書シート As New 報告書シート
    Public F印刷シート As New 印刷シート

    ' Mono leaves the close box working despite CS_NOCLOSE: closing a sheet on screen goes back to
    ' the patient sheet (its 戻る button), as Alt+F4 does, and the shared instance stays usable.
    Friend Sub シート閉じる(ByVal シート As Form, ByVal e As FormClosingEventArgs, ByVal 戻る As Button)
        ' Only a user-initiated close of a visible sheet while the patient sheet is hidden becomes
        ' a press of the back button; any other close reason, or a close while the patient sheet
        ' is already showing, goes through unchanged.
        If e.CloseReason = CloseReason.UserClosing AndAlso シート.Visible AndAlso Not 患者シート.Visible Then
            e.Cancel = True
            戻る.PerformClick()
        End If
    End Sub

    Public cmbDataSet As New DataSet_Combo

    'repデータ関連
    Public Structure 往療明細
        ''' <summary>
        ''' Visit-destination entry read by データ保存 and 印刷シート設定; 距離 is kept as text and parsed to
        ''' Double where it is used, with an empty string read as 0.
        ''' </summary>
        Public 往療ID As String
        Public 前患家名 As String
        Public 住所 As String
        Public 距離 As String
        Public 特別地域 As Int32
    End Structure
    ''' <summary>
    ''' Sixteen entries, indices 0 to 15. An entry counts as used only when 前患家名 is non-empty, and
    ''' unused entries may sit between used ones because both readers test each entry on its own.
    ''' </summary>
    Public M往療明細データ(15) As 往療明細

    '------------------------------------------------------------------
    ' データ保存
    '-------------------------------------------------------------------
    Public Function データ保存() As Boolean
        ' Returns True after commit, or False after a rollback and an error box when any statement
        ' or parse throws. The ID has its quotes doubled because it is spliced directly into every
        ' WHERE and VALUES clause below.
        Dim 患者ID As String = Replace(患者シート.患者ID.Text, "'", "''")
        ' SelectedValue is converted implicitly to Integer; it is stored as 保険種別ｺｰﾄﾞ, and the
        ' value 1 selects the 後期高齢者 branches for the insurance card further down.
        Dim SyubetsuCD As Integer = 患者シート.保険種別.SelectedValue

        Try
            'OLEトランザクション開始
            OLETxn = Cnn.BeginTransaction
            ' Cmd is shared, so binding the transaction here puts every statement below in the
            ' same unit of work that Commit or Rollback ends, including the master lookups and
            ' M医師マスタ登録.
            Cmd.Transaction = OLETxn

            '既存レコード削除
            Cmd.CommandText = "DELETE FROM [E_患者シート] WHERE (患者ID='" & 患者ID & "')"
            ' Delete-then-insert: all six child tables are emptied for this patient first, so a
            ' save always replaces rather than merges. The later UPDATE of the 傷病 row depends on
            ' the INSERT done within this same transaction.
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "DELETE FROM [E_患者シート（人体図）] WHERE (患者ID='" & 患者ID & "')"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "DELETE FROM [E_患者シート（往療）] WHERE (患者ID='" & 患者ID & "')"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "DELETE FROM [E_患者シート（傷病）] WHERE (患者ID='" & 患者ID & "')"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "DELETE FROM [E_患者シート（保険証）] WHERE (患者ID='" & 患者ID & "')"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "DELETE FROM [E_患者シート（施術）] WHERE (患者ID='" & 患者ID & "')"
            Cmd.ExecuteNonQuery()

            '--------------------------------------------------------
            '　(1)患者シート
            '--------------------------------------------------------
            With 患者シート

                ' Burden code for the saved row. Later checks win, so if several options were
                ' checked the last one in this order decides, and none checked stores 0. The codes
                ' differ from the print path: 高齢2割 is stored as 4 here, while 印刷シート設定 sets Z_負担割合
                ' to 2 for the same option.
                Dim FutanWari As Integer
                FutanWari = 0
                If .Opt_高齢負担1割.Checked = True Then
                    FutanWari = 0
                End If
                If .Opt_高齢負担2割.Checked = True Then
                    FutanWari = 4
                End If
                If .Opt_高齢負担3割.Checked = True Then
                    FutanWari = 1
                End If
                If .Opt_負担3割.Checked = True Then
                    FutanWari = 2
                End If
                If .Opt_負担2割.Checked = True Then
                    FutanWari = 3
                End If
                If .Opt_負担なし.Checked = True Then
                    FutanWari = 9
                End If

                ' Welfare co-pay values are stored only when a まる福 entry past the first list item
                ' is chosen. With 自己負担額 selected the amount text must parse as an integer, so an
                ' empty or non-numeric box throws and the whole save rolls back.
                Dim MarufukuFutanWari As Integer
                Dim MarufukuFutanGaku As Integer
                MarufukuFutanWari = 0
                MarufukuFutanGaku = 0
                If .まる福.SelectedIndex > 0 Then
                    If .Opt_自己負担なし.Checked = True Then
                        MarufukuFutanWari = 0
                    ElseIf .Opt_自己負担1割.Checked = True Then
                        MarufukuFutanWari = 1
                    ElseIf .Opt_自己負担額.Checked = True Then
                        MarufukuFutanWari = 2
                        MarufukuFutanGaku = Integer.Parse(.自己負担額.Text)
                    End If
                End If

                ' Three-character flag string with one digit per device, in the order needle,
                ' warmer, light; for example needle and light checked with the warmer unchecked
                ' gives "101".
                Dim Denryokigu As String
                If .Chk_電気針.Checked = True Then
                    Denryokigu = "1"
                Else
                    Denryokigu = "0"
                End If
                If .Chk_電気温灸器.Checked = True Then
                    Denryokigu = Denryokigu & "1"
                Else
                    Denryokigu = Denryokigu & "0"
                End If
                If .Chk_電気光線器具.Checked = True Then
                    Denryokigu = Denryokigu & "1"
                Else
                    Denryokigu = Denryokigu & "0"
                End If

                ' Document-type code taken from the 傷病 sheet: 同意書 0, 診断書 1, その他 2, and 0 when none
                ' is checked.
                Dim DoisyoKubetsu As Integer
                DoisyoKubetsu = 0
                If F傷病シート.Opt_同意書.Checked = True Then
                    DoisyoKubetsu = 0
                ElseIf F傷病シート.Opt_診断書.Checked = True Then
                    DoisyoKubetsu = 1
                ElseIf F傷病シート.Opt_その他.Checked = True Then
                    DoisyoKubetsu = 2
                End If


                ' Outcome code is the list index plus one, so index 0 gives 1 and index 3 gives 4;
                ' no selection or any higher index stores 0.
                Dim Tenki As Integer
                Tenki = 0
                If F施術シート.転帰.SelectedIndex = 0 Then
                    Tenki = 1
                ElseIf F施術シート.転帰.SelectedIndex = 1 Then
                    Tenki = 2
                ElseIf F施術シート.転帰.SelectedIndex = 2 Then
                    Tenki = 3
                ElseIf F施術シート.転帰.SelectedIndex = 3 Then
                    Tenki = 4
                End If


                ' Aggregation month is M月度 shifted by the list index in months, so index 0 keeps
                ' it and index 2 turns month 11 into month 1 of the next year. M月度 must parse as a
                ' date or the save aborts; the result is stored as a yyyy/MM/dd string.
                Dim Shukei As Date
                If F施術シート.集計月度.SelectedIndex = 0 Then
                    Shukei = Date.Parse(M月度)
                Else
                    Shukei = Date.Parse(M月度).AddMonths(F施術シート.集計月度.SelectedIndex)
                End If

                ' 提出回数 must be numeric; empty text throws here and aborts the save.
                Dim Teishutu As Integer
                Teishutu = Integer.Parse(F施術シート.提出回数.Text)

                ' Number of deformity limbs checked, 0 to 4; for example right upper plus left
                ' lower gives 2. The same four boxes are also stored one by one in the body-chart
                ' table.
                Dim MenSonota As Integer
                MenSonota = 0
                If .Chk_右上肢.Checked Then MenSonota += 1
                If .Chk_左上肢.Checked Then MenSonota += 1
                If .Chk_右下肢.Checked Then MenSonota += 1
                If .Chk_左下肢.Checked Then MenSonota += 1


                'SQL文作成
                Cmd.CommandText = "INSERT INTO [E_患者シート]" & _
                            "(患者ID, 患者名, [ﾌﾘｶﾞﾅ], 施術種別, 性別, 生年月日（年号）, 生年月日（年）, 生年月日（月）, 生年月日（日）, 年齢, 続柄, 世帯主でない本人, 保険種別ｺｰﾄﾞ, 負担割合, [まる福種別], [（まる福）福祉番号], [（まる福）市町村名], [（まる福）受給者番号], [（まる福）自己負担], [（まる福）自己負担額], [ﾏｯｻｰｼﾞ部位数], [ﾏｯｻｰｼﾞ部位数2], 変形徒手肢数, 鍼灸施術内容ｺｰﾄﾞ, 転帰, 温罨法等, 鍼灸電療, 同意区別, 往療種別, 往療理由, 施術所距離, [レセプト回数], 集計月度, 返戻FLG, 初検料FLG, 連続発行FLG, 領収書（年号）, 領収書（年）, 領収書（月）, 領収書（日）, 領収書（材料代）, 領収書（その他）, 機関ID, [ﾃﾞｰﾀ登録日], 施術終了FLG, 往療理由ｺｰﾄﾞ1, 往療理由ｺｰﾄﾞ2, 往療理由ｺｰﾄﾞ3, [領収書（その他名称）], 申請者名印字FLG,施術所特別地域FLG) " &
                            "VALUES('" & 患者ID & "',@患者名,@ﾌﾘｶﾞﾅ," & _
                                IIf(.Opt_マッサージ.Checked = True, 0, IIf(.Opt_鍼灸.Checked = True, 1, 2)) & "," & _
                                    IIf(.Opt_男性.Checked = True, 0, 1) & "," & _
                                        IIf(.年号.SelectedValue = Nothing, 0, .年号.SelectedValue) & "," & _
                                            int32.Parse(IIf(string.IsNullOrEmpty(.年.Text.Trim), 0, .年.Text)) & "," & _
                                                int32.Parse(IIf(string.IsNullOrEmpty(.月.Text.Trim), 0, .月.Text)) & "," & _
                                                    int32.Parse(IIf(string.IsNullOrEmpty(.日.Text.Trim), 0, .日.Text)) & "," & _
                                                        int32.Parse(IIf(string.IsNullOrEmpty(.年齢.Text.Trim), 0, .年齢.Text)) & "," & _
                                                            "@続柄," & _
                                                                IIf(.Chk_世帯主でない本人.Checked = True, 1, 0) & "," & _
                                                                    SyubetsuCD & "," & _
                                                                        FutanWari & "," & _
                                                                            .まる福.SelectedValue & ",'" & IIf(.まる福.SelectedIndex = 0, "", Replace(F保険証シート.福祉番号.Text.Trim, "'", "''")) & "'," & _
                                                                                      "@まる福市町村名,@まる福受給者番号," & _
                                                                                            MarufukuFutanWari & "," & _
                                                                                                MarufukuFutanGaku & "," & _
                                                                                                    IIf(.マッサージ部位数.SelectedIndex <= 0, 0, .マッサージ部位数.Text) & "," & _
                                                                                                        IIf(.マッサージ部位数2.SelectedIndex <= 0, 0, .マッサージ部位数2.Text) & "," & _
                                                                                                       MenSonota & "," & _
                                                                                                            IIf(.鍼灸施術内容.SelectedIndex < 0, 0, .鍼灸施術内容.SelectedValue) & "," & _
                                                                                                                Tenki & "," & _
                                                                                                                    IIf(.温罨法等.SelectedIndex <= 0, 0, .温罨法等.SelectedIndex) & ",'" & Denryokigu & "'," & _
                                                                                                                        DoisyoKubetsu & "," & _
                                                                                                                            IIf(.Opt_往療あり.Checked = True, 1, 0) & "," & _
                                                                                                                                "@往療理由," & _
                                                                                                                                    double.Parse(IIf(string.IsNullOrEmpty(.施術所_距離.Text.Trim), 0, .施術所_距離.Text)) & "," & _
                                                                                                                                        Teishutu & ",'" & Shukei.ToString("yyyy/MM/dd") & "'," & _
                                                                                                                                            IIf(F施術シート.Chk_返戻会.Checked = True, 1, IIf(F施術シート.Chk_返戻保.Checked = True, 2, 0)) & "," & _
                                                                                                                                                IIf(F施術シート.Chk_初検料.Checked = True, 1, 0) & "," & _
                                                                                                                                                    IIf(.連続発行FLG.Checked = True, 1, 0) & ",'" & Replace(K領収書年号, "'", "''") & "','" & Replace(K領収書年, "'", "''") & "','" & Replace(K領収書月, "'", "''") & "','" & Replace(K領収書日, "'", "''") & "',0," & _
                                                                                                                                                        Integer.Parse(IIf(string.IsNullOrEmpty(K領収書その他), 0, K領収書その他.Replace(",", ""))) & "," & _
                                                                                                                                                            M機関ID & ",'" & Now & "'," & _
                                                                                                                                                                IIf(F施術シート.Chk_施術終了.Checked = True, 1, 0) & "," & _
                                                                                                                                                                    IIf(.Chk_往療理由1.Checked, 1, 0) & "," & _
                                                                                                                                                                        IIf(.Chk_往療理由2.Checked, 1, 0) & "," & _
                                                                                                                                                                            IIf(.Chk_往療理由3.Checked, 1, 0) & ",'" & Replace(K領収書その他名称, "'", "''") & "'," & K申請者名印字FLG & "," & IIf(.施術所_特別地域.Checked = True, 1, 0) & ")"

                ' Cmd still holds parameters from earlier statements, so they are cleared first.
                ' OleDb binds parameters by the order they are added, not by name, so this order
                ' must follow the placeholder order in the SQL above. Numeric boxes spliced into
                ' the text go through Int32.Parse after an empty check, so blank stores 0 and
                ' non-numeric input throws.
                Cmd.Parameters.Clear()
                Cmd.Parameters.Add("@患者名", OleDb.OleDbType.VarChar).Value = .患者名.Text.TrimEnd
                Cmd.Parameters.Add("@ﾌﾘｶﾞﾅ", OleDb.OleDbType.VarChar).Value = .カナ.Text.Trim()
                Cmd.Parameters.Add("@続柄", OleDb.OleDbType.VarChar).Value = .続柄.Text.Trim
                ' City name and recipient number are blanked when the first まる福 list entry is
                ' selected, matching the blank welfare number spliced into the text.
                Cmd.Parameters.Add("@まる福市町村名", OleDb.OleDbType.VarChar).Value = IIf(.まる福.SelectedIndex = 0, "", F保険証シート.市町村名.Text.Trim)
                Cmd.Parameters.Add("@まる福受給者番号", OleDb.OleDbType.VarChar).Value = IIf(.まる福.SelectedIndex = 0, "", F保険証シート.受給者番号.Text.Trim)
                Cmd.Parameters.Add("@往療理由", OleDb.OleDbType.VarChar).Value = .往療理由.Text.Trim

                ' Besides the parameters, the row gets Now as the registration time in the current
                ' culture's format and a fixed 0 in the receipt 材料代 column.
                Cmd.ExecuteNonQuery()

                ' When the second massage region count is blank, the second-set body-chart boxes
                ' are unchecked on the form itself. The stored second-set flags are therefore all
                ' 0, and the form shows the same state afterwards, even if the save later rolls
                ' back.
                If String.IsNullOrEmpty(.マッサージ部位数2.Text) Then
                    .Chk_前右腕2.Checked = False
                    .Chk_前右足2.Checked = False
                    .Chk_前体幹2.Checked = False
                    .Chk_前左腕2.Checked = False
                    .Chk_前左足2.Checked = False
                    .Chk_後左腕2.Checked = False
                    .Chk_後左足2.Checked = False
                    .Chk_後左肩2.Checked = False
                    .Chk_後首2.Checked = False
                    .Chk_後体幹2.Checked = False
                    .Chk_後腰2.Checked = False
                    .Chk_後右肩2.Checked = False
                    .Chk_後右腕2.Checked = False
                    .Chk_後右足2.Checked = False
                End If

                'SQL文作成
                Cmd.CommandText = "INSERT INTO [E_患者シート（人体図）] VALUES('" & 患者ID & "'," & _
                                    IIf(.Chk_前右腕.Checked = True, 1, 0) & "," & _
                                        IIf(.Chk_前右足.Checked = True, 1, 0) & "," & _
                                            IIf(.Chk_前体幹.Checked = True, 1, 0) & "," & _
                                                IIf(.Chk_前左腕.Checked = True, 1, 0) & "," & _
                                                    IIf(.Chk_前左足.Checked = True, 1, 0) & "," & _
                                                        IIf(.Chk_後右肩.Checked = True, 1, 0) & "," & _
                                                            IIf(.Chk_後右腕.Checked = True, 1, 0) & "," & _
                                                                IIf(.Chk_後右足.Checked = True, 1, 0) & "," & _
                                                                    IIf(.Chk_後首.Checked = True, 1, 0) & "," & _
                                                                        IIf(.Chk_後体幹.Checked = True, 1, 0) & "," & _
                                                                            IIf(.Chk_後腰.Checked = True, 1, 0) & "," & _
                                                                                IIf(.Chk_後左肩.Checked = True, 1, 0) & "," & _
                                                                                    IIf(.Chk_後左腕.Checked = True, 1, 0) & "," & _
                                                                                        IIf(.Chk_後左足.Checked = True, 1, 0) & "," & _
                                                                                            IIf(.Chk_前右腕2.Checked = True, 1, 0) & "," & _
                                                                                                IIf(.Chk_前右足2.Checked = True, 1, 0) & "," & _
                                                                                                    IIf(.Chk_前体幹2.Checked = True, 1, 0) & "," & _
                                                                                                        IIf(.Chk_前左腕2.Checked = True, 1, 0) & "," & _
                                                                                                            IIf(.Chk_前左足2.Checked = True, 1, 0) & "," & _
                                                                                                                IIf(.Chk_後右肩2.Checked = True, 1, 0) & "," & _
                                                                                                                    IIf(.Chk_後右腕2.Checked = True, 1, 0) & "," & _
                                                                                                                        IIf(.Chk_後右足2.Checked = True, 1, 0) & "," & _
                                                                                                                            IIf(.Chk_後首2.Checked = True, 1, 0) & "," & _
                                                                                                                                IIf(.Chk_後体幹2.Checked = True, 1, 0) & "," & _
                                                                                                                                    IIf(.Chk_後腰2.Checked = True, 1, 0) & "," & _
                                                                                                                                        IIf(.Chk_後左肩2.Checked = True, 1, 0) & "," & _
                                                                                                                                            IIf(.Chk_後左腕2.Checked = True, 1, 0) & "," & _
                                                                                                                                                IIf(.Chk_後左足2.Checked = True, 1, 0) & "," & _
                                                                                                                                                    IIf(.Chk_右上肢.Checked = True, 1, 0) & "," & _
                                                                                                                                                        IIf(.Chk_左上肢.Checked = True, 1, 0) & "," & _
                                                                                                                                                            IIf(.Chk_右下肢.Checked = True, 1, 0) & "," & _
                                                                                                                                                                IIf(.Chk_左下肢.Checked = True, 1, 0) & ")"


                ' The body-chart INSERT has no column list, so its 33 values must follow the
                ' table's column order: the ID, 14 first-set parts, the same 14 parts for the
                ' second set, then the four deformity limbs.
                Cmd.ExecuteNonQuery()

            End With


            '--------------------------------------------------------
            '　(2)患者シート（往療）
            '--------------------------------------------------------
            Dim i As Int32
            ' Row numbers are renumbered from 1 over used entries only; for example, if only
            ' entries 0 and 2 have a name, they are saved as rows 1 and 2.
            Dim n As Int32 = 1
            Cmd.CommandText = "INSERT INTO [E_患者シート（往療）](患者ID, 行, 往療ID, 前患家名, 住所, 距離,特別地域FLG) VALUES('" & 患者ID & "',@行,@往療ID,@前患家名,@住所,@距離,@特別地域)"
            Cmd.Parameters.Clear()
            ' The parameters are created once and only their values change per entry, so the same
            ' text runs up to 16 times. Their add order matches the placeholder order because
            ' OleDb binds by position.
            Cmd.Parameters.Add("@行", OleDb.OleDbType.Integer)
            Cmd.Parameters.Add("@往療ID", OleDb.OleDbType.VarChar)
            Cmd.Parameters.Add("@前患家名", OleDb.OleDbType.VarChar)
            Cmd.Parameters.Add("@住所", OleDb.OleDbType.VarChar)
            Cmd.Parameters.Add("@距離", OleDb.OleDbType.Double)
            Cmd.Parameters.Add("@特別地域", OleDb.OleDbType.Integer)

            For i = 0 To 15
                With M往療明細データ(i)
                    If String.IsNullOrEmpty(.前患家名) = False Then
                        Cmd.Parameters("@行").Value = n
                        Cmd.Parameters("@往療ID").Value = .往療ID
                        Cmd.Parameters("@前患家名").Value = .前患家名
                        Cmd.Parameters("@住所").Value = .住所
                        ' A blank distance is saved as 0; other text that is not a number throws
                        ' and rolls back the save.
                        Cmd.Parameters("@距離").Value = Double.Parse(IIf(string.IsNullOrEmpty(.距離), 0, .距離))
                        Cmd.Parameters("@特別地域").Value = .特別地域
                        Cmd.ExecuteNonQuery()
                        n += 1
                    End If
                End With
            Next

            '--------------------------------------------------------
            '　(3)患者シート（傷病）
            '--------------------------------------------------------
            With F傷病シート


                ' Work-related code is the list index plus one, or 0 when nothing is selected;
                ' only code 1 keeps the 業務上その他 text.
                Dim GyomuJouGai As Integer
                GyomuJouGai = 0
                If .業務上外.SelectedIndex = 0 Then
                    GyomuJouGai = 1
                ElseIf .業務上外.SelectedIndex = 1 Then
                    GyomuJouGai = 2
                ElseIf .業務上外.SelectedIndex = 2 Then
                    GyomuJouGai = 3
                End If

                Dim SyoutyuBi As Date
                ' Builds an era-year-month-day string and parses it with CI_jaJP. If parsing
                ' fails, SyoutyuBi keeps Date's default value and that is what reaches 初療年月日; the
                ' separate numeric year, month and day columns hold what was typed.
                Date.TryParse(
                    .初療年号.Text & _
                    .初療年.Text.Trim & "年" & _
                    .初療月.Text.Trim & "月" & _
                    .初療日.Text.Trim & "日", CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, SyoutyuBi)

                'SQL文作成
                Cmd.CommandText = "INSERT INTO [E_患者シート（傷病）](患者ID, 発病年月日（年号）, 発病年月日（年）, 発病年月日（月）, 発病年月日（日）, 初療年月日（年号）, 初療年月日（年）, 初療年月日（月）, 初療年月日（日）, 初療年月日, 傷病名, 傷病名（その他）, 傷病名（付記）, 主要症状, [その経過], 業務上外第三者, 業務上その他, 発病原因及びその経過, [ﾚｾﾌﾟﾄ摘要], 既往症, 症状, 経過等1, 経過等2, 施術録備考, 施術経過所見, 同意医師名, 同意医師ｶﾅ, 同意病院名, 同意所在地, 同意年月日（年号）, 同意年月日（年）, 同意年月日（月）, 同意年月日（日）, 同意要加療期間_自（年号）, 同意要加療期間_自（年）, 同意要加療期間_自（月）, 同意要加療期間_自（日）, 同意要加療期間_至（年号）, 同意要加療期間_至（年）, 同意要加療期間_至（月）, 同意要加療期間_至（日）, 加療期間許可FLG, 同意期間の指定FLG, 評価日（年号）,評価日（年）,評価日（月）,評価日（日）,症状（筋麻痺）,症状（関節拘縮）,症状（その他）,基本動作（寝返り）,基本動作（起き上がり）,基本動作（座位）,基本動作（立ち上がり）,基本動作（立位）,痛みの強さ,前月の評価,改善の変化,必要な理由)  " &
                            "VALUES('" & 患者ID & "',@発病年号,@発病年,@発病月,@発病日,@初療年号," &
                               int32.Parse(IIf(string.IsNullOrEmpty(.初療年.Text.Trim), 0, .初療年.Text)) & "," &
                                int32.Parse(IIf(string.IsNullOrEmpty(.初療月.Text.Trim), 0, .初療月.Text)) & "," &
                                    int32.Parse(IIf(string.IsNullOrEmpty(.初療日.Text.Trim), 0, .初療日.Text)) & ",'" &
                                        SyoutyuBi & "',@傷病名,@傷病名その他,@傷病名付記,@主要症状,''," & _
                                            GyomuJouGai & ",@業務上その他,@発病の原因,@ﾚｾﾌﾟﾄ摘要,@既往症,@症状,@経過等1,@経過等2,@施術録備考,@経過所見,@同意医師名,@同意医師ｶﾅ,@同意病院名,@同意所在地,@同意年号," & _
                                    int32.Parse(IIf(string.IsNullOrEmpty(.同意年.Text.Trim), 0, .同意年.Text)) & "," & _
                                        int32.Parse(IIf(string.IsNullOrEmpty(.同意月.Text.Trim), 0, .同意月.Text)) & "," & _
                                            int32.Parse(IIf(string.IsNullOrEmpty(.同意日.Text.Trim), 0, .同意日.Text)) & ",@同意自年号," & _
                                    int32.Parse(IIf(string.IsNullOrEmpty(.同意自年.Text.Trim), 0, .同意自年.Text)) & "," & _
                                        int32.Parse(IIf(string.IsNullOrEmpty(.同意自月.Text.Trim), 0, .同意自月.Text)) & "," & _
                                            int32.Parse(IIf(string.IsNullOrEmpty(.同意自日.Text.Trim), 0, .同意自日.Text)) & ",@同意至年号," & _
                                    int32.Parse(IIf(string.IsNullOrEmpty(.同意至年.Text.Trim), 0, .同意至年.Text)) & "," & _
                                        int32.Parse(IIf(string.IsNullOrEmpty(.同意至月.Text.Trim), 0, .同意至月.Text)) & "," & _
                                            int32.Parse(IIf(string.IsNullOrEmpty(.同意至日.Text.Trim), 0, .同意至日.Text)) & "," & _
                                                K加療期間許可FLG & "," & _
                                                IIf(.Chk_同意期間指定.Checked = True, 1, 0) & ",@評価年号," & _
                                                int32.Parse(IIf(string.IsNullOrEmpty(.状態_評価年.Text.Trim), 0, .状態_評価年.Text)) & "," & _
                                                int32.Parse(IIf(string.IsNullOrEmpty(.状態_評価月.Text.Trim), 0, .状態_評価月.Text)) & "," & _
                                                int32.Parse(IIf(string.IsNullOrEmpty(.状態_評価日.Text.Trim), 0, .状態_評価日.Text)) & "," & _
                                                    IIf(.状態_chk_筋麻痺.Checked = True, 1, 0) & "," & _
                                                        IIf(.状態_chk_関節拘縮.Checked = True, 1, 0) & ",@症状その他," & _
                                                            .状態_寝返り.SelectedIndex & "," & _
                                                            .状態_起き上がり.SelectedIndex & "," & _
                                                            .状態_座位.SelectedIndex & "," & _
                                                            .状態_立ち上がり.SelectedIndex & "," & _
                                                            .状態_立位.SelectedIndex & "," & _
                                                            .状態_痛みの強さ.SelectedIndex & "," & _
                                                            IIf(.状態_Opt_評価有り.Checked = True, 2, 1) & "," & _
                                                            IIf(.状態_Opt_評価有り.Checked = True, .状態_改善変化.SelectedIndex, 0) & ",@必要な理由)"

                ' Add order must follow the placeholder order in the SQL because OleDb binds by
                ' position; @経過所見 is read from the 施術 sheet, not this one. The SQL text itself
                ' stores [その経過] as an empty string. 前月の評価 is 2 when 評価有り is checked and 1
                ' otherwise, and 改善の変化 takes the list index only in the checked case.
                Cmd.Parameters.Clear()
                Cmd.Parameters.Add("@発病年号", OleDb.OleDbType.VarChar).Value = .発病年号.Text
                Cmd.Parameters.Add("@発病年", OleDb.OleDbType.VarChar).Value = .発病年.Text.Trim
                Cmd.Parameters.Add("@発病月", OleDb.OleDbType.VarChar).Value = .発病月.Text.Trim
                Cmd.Parameters.Add("@発病日", OleDb.OleDbType.VarChar).Value = .発病日.Text.Trim
                Cmd.Parameters.Add("@初療年号", OleDb.OleDbType.VarChar).Value = .初療年号.Text
                Cmd.Parameters.Add("@傷病名", OleDb.OleDbType.VarChar).Value = .傷病名.Text.Trim
                Cmd.Parameters.Add("@傷病名その他", OleDb.OleDbType.VarChar).Value = .傷病名その他.Text.Trim
                Cmd.Parameters.Add("@傷病名付記", OleDb.OleDbType.VarChar).Value = .傷病名付記.Text.Trim
                Cmd.Parameters.Add("@主要症状", OleDb.OleDbType.VarChar).Value = .主要症状.Text.Trim
                Cmd.Parameters.Add("@業務上その他", OleDb.OleDbType.VarChar).Value = IIf(GyomuJouGai = 1, .業務上その他.Text.Trim, "")
                Cmd.Parameters.Add("@発病の原因", OleDb.OleDbType.VarChar).Value = .発病の原因.Text.Trim
                Cmd.Parameters.Add("@ﾚｾﾌﾟﾄ摘要", OleDb.OleDbType.VarChar).Value = .レセプト摘要.Text.Trim
                Cmd.Parameters.Add("@既往症", OleDb.OleDbType.VarChar).Value = .既往症.Text.Trim
                Cmd.Parameters.Add("@症状", OleDb.OleDbType.VarChar).Value = .症状.Text.Trim
                Cmd.Parameters.Add("@経過等1", OleDb.OleDbType.VarChar).Value = .経過等1.Text.Trim
                Cmd.Parameters.Add("@経過等2", OleDb.OleDbType.VarChar).Value = .経過等2.Text.Trim
                Cmd.Parameters.Add("@施術録備考", OleDb.OleDbType.VarChar).Value = .施術録備考.Text.Trim
                Cmd.Parameters.Add("@経過所見", OleDb.OleDbType.VarChar).Value = F施術シート.経過所見.Text.Trim
                Cmd.Parameters.Add("@同意医師名", OleDb.OleDbType.VarChar).Value = .同意医師名.Text.Trim
                Cmd.Parameters.Add("@同意医師ｶﾅ", OleDb.OleDbType.VarChar).Value = .同意フリガナ.Text.Trim
                Cmd.Parameters.Add("@同意病院名", OleDb.OleDbType.VarChar).Value = .同意病院名.Text.Trim
                Cmd.Parameters.Add("@同意所在地", OleDb.OleDbType.VarChar).Value = .同意住所.Text.Trim
                Cmd.Parameters.Add("@同意年号", OleDb.OleDbType.VarChar).Value = .同意年号.Text
                Cmd.Parameters.Add("@同意自年号", OleDb.OleDbType.VarChar).Value = .同意自年号.Text
                Cmd.Parameters.Add("@同意至年号", OleDb.OleDbType.VarChar).Value = .同意至年号.Text
                Cmd.Parameters.Add("@評価年号", OleDb.OleDbType.VarChar).Value = .状態_評価年号.Text
                Cmd.Parameters.Add("@症状その他", OleDb.OleDbType.VarChar).Value = .状態_症状その他.Text.Trim
                Cmd.Parameters.Add("@必要な理由", OleDb.OleDbType.VarChar).Value = .状態_必要な理由.Text.Trim

                ' The five basic-motion columns and the pain column receive raw SelectedIndex
                ' values, so an unselected list stores -1.
                Cmd.ExecuteNonQuery()

                'マスタ登録
                If String.IsNullOrEmpty(.同意医師名.Text.Trim) = False Then
                    ' Registers the consent doctor only when a name is given. It runs on the same
                    ' Cmd and transaction, so a failure there rolls back everything saved so far.
                    M医師マスタ登録(.同意医師名, .同意フリガナ, .同意病院名, .同意住所)
                End If

            End With

            '--------------------------------------------------------
            '　(4)患者シート（傷病）更新＜施術報告書＞
            '--------------------------------------------------------
            With F報告書シート

                ' Fills the report columns of the 傷病 row inserted just above, matched by patient
                ' ID; without that earlier INSERT in this transaction the UPDATE would change
                ' nothing. When 交付 is unchecked, the issue date stores 0s and an empty era. IIf
                ' still evaluates both branches, though, so the issue-date boxes are parsed anyway
                ' and non-numeric text there still throws.
                Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET " &
                                    "施術報告書交付FLG=" & IIf(.chk_交付.Checked = True, 1, 0) & "," &
                                        "交付日（年号）=@交付年号," &
                                        "交付日（年）=" & IIf(.chk_交付.Checked = True, Integer.Parse(IIf(string.IsNullOrEmpty(.交付年.Text.Trim), 0, .交付年.Text)), 0) & "," &
                                        "交付日（月）=" & IIf(.chk_交付.Checked = True, Integer.Parse(IIf(string.IsNullOrEmpty(.交付月.Text.Trim), 0, .交付月.Text)), 0) & "," &
                                        "交付日（日）=" & IIf(.chk_交付.Checked = True, Integer.Parse(IIf(string.IsNullOrEmpty(.交付日.Text.Trim), 0, .交付日.Text)), 0) & "," &
                                        "前回交付日（年号）=@前回交付年号," &
                                        "前回交付日（年）=" & Integer.Parse(IIf(string.IsNullOrEmpty(.前回交付年.Text.Trim), 0, .前回交付年.Text)) & "," &
                                        "前回交付日（月）=" & Integer.Parse(IIf(string.IsNullOrEmpty(.前回交付月.Text.Trim), 0, .前回交付月.Text)) & "," &
                                        "施術報告書（傷病名）=@傷病名,施術報告書（内容）=@内容," &
                                        "施術報告書（平均）='" & Replace(.施術報告平均.Text, "'", "''") & "'," &
                                        "施術報告書（経過）=@経過, 施術報告書（特記）=@特記," &
                                        "高診依頼日（年号）=@高診年号," &
                                        "高診依頼日（年）=" & Integer.Parse(IIf(string.IsNullOrEmpty(.高診年.Text.Trim), 0, .高診年.Text)) & "," &
                                        "高診依頼日（月）=" & Integer.Parse(IIf(string.IsNullOrEmpty(.高診月.Text.Trim), 0, .高診月.Text)) & "," &
                                        "高診依頼日（日）=" & Integer.Parse(IIf(string.IsNullOrEmpty(.高診日.Text.Trim), 0, .高診日.Text)) & "," &
                                        "高診依頼（症状）=@症状," &
                                        "再同意依頼日（年号）=@再同意年号," &
                                        "再同意依頼日（年）=" & Integer.Parse(IIf(string.IsNullOrEmpty(.再同意年.Text.Trim), 0, .再同意年.Text)) & "," &
                                        "再同意依頼日（月）=" & Integer.Parse(IIf(string.IsNullOrEmpty(.再同意月.Text.Trim), 0, .再同意月.Text)) & "," &
                                        "再同意依頼日（日）=" & Integer.Parse(IIf(string.IsNullOrEmpty(.再同意日.Text.Trim), 0, .再同意日.Text)) & "," &
                                        "再同意依頼（補足）=@補足 " &
                                        " WHERE (患者ID='" & 患者ID & "')"

                ' Add order follows the placeholder order in the SET list: 交付年号, 前回交付年号, 傷病名, 内容,
                ' 経過, 特記, 高診年号, 症状, 再同意年号, 補足. 施術報告書（平均） is spliced into the text with its quotes
                ' doubled instead.
                Cmd.Parameters.Clear()
                Cmd.Parameters.Add("@交付年号", OleDb.OleDbType.VarChar).Value = IIf(.chk_交付.Checked = True, .交付年号.Text, "")
                Cmd.Parameters.Add("@前回交付年号", OleDb.OleDbType.VarChar).Value = .前回交付年号.Text
                Cmd.Parameters.Add("@傷病名", OleDb.OleDbType.VarChar).Value = .施術報告傷病名.Text.Trim
                Cmd.Parameters.Add("@内容", OleDb.OleDbType.VarChar).Value = .施術報告内容.Text.Trim
                Cmd.Parameters.Add("@経過", OleDb.OleDbType.VarChar).Value = .施術報告経過.Text.Trim
                Cmd.Parameters.Add("@特記", OleDb.OleDbType.VarChar).Value = .施術報告特記.Text.Trim
                Cmd.Parameters.Add("@高診年号", OleDb.OleDbType.VarChar).Value = .高診年号.Text
                Cmd.Parameters.Add("@症状", OleDb.OleDbType.VarChar).Value = .高診症状.Text.Trim
                Cmd.Parameters.Add("@再同意年号", OleDb.OleDbType.VarChar).Value = .再同意年号.Text
                Cmd.Parameters.Add("@補足", OleDb.OleDbType.VarChar).Value = .再同意補足.Text.Trim
                Cmd.ExecuteNonQuery()

            End With


            '--------------------------------------------------------
            '　(5)患者シート（保険証）
            '--------------------------------------------------------
            With F保険証シート
                ' No column list, so the value order must match the 保険証 table's columns. The
                ' literal '',0,0,0 fills the four columns between the qualification date and the
                ' employer name.
                Cmd.CommandText = "INSERT INTO [E_患者シート（保険証）] " &
                                "VALUES('" & 患者ID & "',@保険者番号,@保険者名,@市町村名,@保険者所在地,@被保険者証記号,@被保険者証番号,@被保険者名,@被保険者ｶﾅ," &
                                    IIf(.Opt_男性.Checked = True, 0, 1) & "," &
                                    IIf(.年号.SelectedValue = Nothing, 0, .年号.SelectedValue) & ",@年号名," &
                                    int32.Parse(IIf(string.IsNullOrEmpty(.年.Text.Trim), 0, .年.Text)) & "," &
                                    int32.Parse(IIf(string.IsNullOrEmpty(.月.Text.Trim), 0, .月.Text)) & "," &
                                    int32.Parse(IIf(string.IsNullOrEmpty(.日.Text.Trim), 0, .日.Text)) & "," &
                                    "@郵便番号,@住所,@住所ｶﾅ,@電話番号,@資格年号," &
                                    int32.Parse(IIf(string.IsNullOrEmpty(.資格年.Text.Trim), 0, .資格年.Text)) & "," &
                                    int32.Parse(IIf(string.IsNullOrEmpty(.資格月.Text.Trim), 0, .資格月.Text)) & "," &
                                    int32.Parse(IIf(string.IsNullOrEmpty(.資格日.Text.Trim), 0, .資格日.Text)) & "," &
                                    "'',0,0,0," & "@事業所名称,@事業所所在地," & "@患者郵便番号,@患者住所,@患者住所ｶﾅ,@患者電話番号)"

                Cmd.Parameters.Clear()
                Cmd.Parameters.Add("@保険者番号", OleDb.OleDbType.VarChar).Value = .保険者番号.Text.Trim
                Cmd.Parameters.Add("@保険者名", OleDb.OleDbType.VarChar).Value = .保険者名.Text.Trim
                ' The municipality is kept only for insurance type code 1, the same code that
                ' selects the 後期高齢者 insurer master below.
                Cmd.Parameters.Add("@市町村名", OleDb.OleDbType.VarChar).Value = IIf(SyubetsuCD = 1, .後高_市町村名.Text.Trim, "")
                Cmd.Parameters.Add("@保険者所在地", OleDb.OleDbType.VarChar).Value = .所在地.Text.Trim
                Cmd.Parameters.Add("@被保険者証記号", OleDb.OleDbType.VarChar).Value = .記号.Text.Trim
                Cmd.Parameters.Add("@被保険者証番号", OleDb.OleDbType.VarChar).Value = .番号.Text.Trim
                ' Insured name and kana are stored untrimmed, unlike the fields around them.
                Cmd.Parameters.Add("@被保険者名", OleDb.OleDbType.VarChar).Value = .氏名.Text
                Cmd.Parameters.Add("@被保険者ｶﾅ", OleDb.OleDbType.VarChar).Value = .カナ.Text
                Cmd.Parameters.Add("@年号名", OleDb.OleDbType.VarChar).Value = .年号.Text
                Cmd.Parameters.Add("@郵便番号", OleDb.OleDbType.VarChar).Value = .郵便番号.Text.Trim
                Cmd.Parameters.Add("@住所", OleDb.OleDbType.VarChar).Value = .住所.Text.Trim
                Cmd.Parameters.Add("@住所ｶﾅ", OleDb.OleDbType.VarChar).Value = .住所カナ.Text.Trim
                Cmd.Parameters.Add("@電話番号", OleDb.OleDbType.VarChar).Value = .電話番号.Text.Trim
                Cmd.Parameters.Add("@資格年号", OleDb.OleDbType.VarChar).Value = .資格年号.Text
                Cmd.Parameters.Add("@事業所名称", OleDb.OleDbType.VarChar).Value = .事業所名称.Text.Trim
                Cmd.Parameters.Add("@事業所所在地", OleDb.OleDbType.VarChar).Value = .事業所所在地.Text.Trim
                Cmd.Parameters.Add("@患者郵便番号", OleDb.OleDbType.VarChar).Value = .患者_郵便番号.Text.Trim
                Cmd.Parameters.Add("@患者住所", OleDb.OleDbType.VarChar).Value = .患者_住所.Text.Trim
                Cmd.Parameters.Add("@患者住所ｶﾅ", OleDb.OleDbType.VarChar).Value = .患者_住所カナ.Text.Trim
                Cmd.Parameters.Add("@患者電話番号", OleDb.OleDbType.VarChar).Value = .患者_電話番号.Text.Trim
                Cmd.ExecuteNonQuery()

                'マスタ登録（被保険者証記号）
                If String.IsNullOrEmpty(.記号.Text.Trim) = False Then
                    ' Symbol master: looked up by name. A missing symbol gets the current maximum
                    ' code plus one and is also added to the combo box items, so it can be picked
                    ' again without reloading the list.
                    Cmd.CommandText = "SELECT 被保険者証記号ｺｰﾄﾞ FROM [M_被保険者証記号] WHERE (被保険者証記号名='" & Replace(.記号.Text.Trim, "'", "''") & "')"
                    ' ExecuteScalar returns Nothing when no row matches, and Convert.ToString
                    ' turns that into an empty string, which is the not-registered test used here
                    ' and in the lookups below.
                    Dim Code As String = Convert.ToString(Cmd.ExecuteScalar)
                    If String.IsNullOrEmpty(Code) = True Then
                        Cmd.CommandText = "SELECT MAX(被保険者証記号ｺｰﾄﾞ) AS ID FROM [M_被保険者証記号]"
                        Code = Convert.ToString(Cmd.ExecuteScalar)
                        If String.IsNullOrEmpty(Code) = True Then Code = "0"
                        ' For example, a current maximum of 41 inserts 42. MAX over an empty table
                        ' yields NULL, which became "0" above and so gives 1.
                        Cmd.CommandText = "INSERT INTO [M_被保険者証記号] VALUES(" & (Integer.Parse(Code) + 1) & ",@記号名)"
                        Cmd.Parameters.Clear()
                        Cmd.Parameters.Add("@記号名", OleDb.OleDbType.VarChar).Value = .記号.Text.Trim
                        Cmd.ExecuteNonQuery()
                        .記号.Items.Add(.記号.Text.Trim)
                    End If
                End If

                'マスタ登録（保険者番号）
                If String.IsNullOrEmpty(.保険者番号.Text.Trim) = False Then
                    ' Type code 1 uses the separate 後期高齢者 insurer master, which also stores the
                    ' municipality; every other type uses M_保険者番号 with three columns. In both
                    ' cases an existing number is left as it is, so later edits to the name or
                    ' address do not reach the master.
                    If SyubetsuCD = 1 Then
                        'マスタ登録（保険者番号/後期高齢者）
                        Cmd.CommandText = "SELECT 保険者番号 FROM [M_保険者番号（後期高齢者）] WHERE (保険者番号='" & Replace(.保険者番号.Text.Trim, "'", "''") & "')"
                        Dim Code As String = Convert.ToString(Cmd.ExecuteScalar)
                        If String.IsNullOrEmpty(Code) = True Then
                            Cmd.CommandText = "INSERT INTO [M_保険者番号（後期高齢者）] VALUES(@CD,@名称,@市町村名,@所在地)"
                            Cmd.Parameters.Clear()
                            Cmd.Parameters.Add("@CD", OleDb.OleDbType.VarChar).Value = .保険者番号.Text.Trim
                            Cmd.Parameters.Add("@名称", OleDb.OleDbType.VarChar).Value = .保険者名.Text.Trim
                            Cmd.Parameters.Add("@市町村名", OleDb.OleDbType.VarChar).Value = .後高_市町村名.Text.Trim
                            Cmd.Parameters.Add("@所在地", OleDb.OleDbType.VarChar).Value = .所在地.Text.Trim
                            Cmd.ExecuteNonQuery()
                        End If
                    Else
                        'マスタ登録（保険者番号）
                        Cmd.CommandText = "SELECT 保険者番号 FROM [M_保険者番号] WHERE (保険者番号='" & Replace(.保険者番号.Text.Trim, "'", "''") & "')"
                        Dim Code As String = Convert.ToString(Cmd.ExecuteScalar)
                        If String.IsNullOrEmpty(Code) = True Then
                            Cmd.CommandText = "INSERT INTO [M_保険者番号] VALUES(@CD,@名称,@所在地)"
                            Cmd.Parameters.Clear()
                            Cmd.Parameters.Add("@CD", OleDb.OleDbType.VarChar).Value = .保険者番号.Text.Trim
                            Cmd.Parameters.Add("@名称", OleDb.OleDbType.VarChar).Value = .保険者名.Text.Trim
                            Cmd.Parameters.Add("@所在地", OleDb.OleDbType.VarChar).Value = .所在地.Text.Trim
                            Cmd.ExecuteNonQuery()
                        End If
                    End If
                End If

                'マスタ登録（福祉番号）
                If String.IsNullOrEmpty(.福祉番号.Text.Trim) = False Then
                    ' Welfare-number master stores the number with the 市町村名 text as its name,
                    ' again only when the number is not already there.
                    Cmd.CommandText = "SELECT 福祉番号 FROM [M_福祉番号] WHERE (福祉番号='" & Replace(.福祉番号.Text.Trim, "'", "''") & "')"
                    Dim Code As String = Convert.ToString(Cmd.ExecuteScalar)
                    If String.IsNullOrEmpty(Code) = True Then
                        Cmd.CommandText = "INSERT INTO [M_福祉番号] VALUES(@CD,@名称)"
                        Cmd.Parameters.Clear()
                        Cmd.Parameters.Add("@CD", OleDb.OleDbType.VarChar).Value = .福祉番号.Text.Trim
                        Cmd.Parameters.Add("@名称", OleDb.OleDbType.VarChar).Value = .市町村名.Text.Trim
                        Cmd.ExecuteNonQuery()
                    End If
                End If

            End With

            '--------------------------------------------------------
            '　(6)患者シート（施術）
            '--------------------------------------------------------
            With F施術シート

                ' Six comma-led value lists, one per column group, each built to exactly 31 day
                ' values so the positional INSERT lines up. The groups are treatment A (the day's
                ' flag value when checked), B, C, previous-home placeholders, practitioner numbers
                ' spliced raw with blank as 0, and visit codes.
                Dim Sejutsu1SQL As String = ""
                Dim Sejutsu2SQL As String = ""
                Dim Sejutsu3SQL As String = ""
                Dim KojinSQL As String = ""
                Dim ZenkankaSQL As String = ""
                Dim SejutsushaSQL As String = ""
                Dim idx As Integer
                For idx = 0 To .Ctrl_日.Length - 1

                    '個人SQL文作成
                    Sejutsu1SQL &= "," & IIf(.Ctrl_施術A(idx).Checked = True, Integer.Parse(.Ctrl_施術FLG(idx).Text), 0)
                    Sejutsu2SQL &= "," & IIf(.Ctrl_施術B(idx).Checked = True, 1, 0)
                    Sejutsu3SQL &= "," & IIf(.Ctrl_施術C(idx).Checked = True, 1, 0)

                    '前患家名作成
                    ZenkankaSQL &= ",@前患家名" & idx

                    '施術者番号作成
                    SejutsushaSQL &= "," & IIf(String.IsNullOrEmpty(.Ctrl_施術者番号(idx).Text), 0, .Ctrl_施術者番号(idx).Text)

                    '訪問FLG作成
                    If .Ctrl_訪問(idx).Checked = False Then
                        KojinSQL &= ",0"
                    Else
                        ' Visit code comes from the checkbox caption: full-width 訪１ to 訪４ become 1
                        ' to 4, and any other caption gives 0, as does an unchecked box.
                        Select Case .Ctrl_訪問(idx).Text
                            Case "訪１"
                                KojinSQL &= ",1"
                            Case "訪２"
                                KojinSQL &= ",2"
                            Case "訪３"
                                KojinSQL &= ",3"
                            Case "訪４"
                                KojinSQL &= ",4"
                            Case Else
                                KojinSQL &= ",0"
                        End Select
                    End If
                Next

                '残りの日を埋める
                For pad As Integer = idx + 1 To 31
                    ' After the loop, idx equals the number of day controls, so this pads 31 minus
                    ' that many values. With 28 day controls it pads days 29 to 31, and every
                    ' group ends with 31 values.
                    Sejutsu1SQL &= ",0"
                    Sejutsu2SQL &= ",0"
                    Sejutsu3SQL &= ",0"
                    KojinSQL &= ",0"
                    ZenkankaSQL &= ",''"
                    SejutsushaSQL &= ",0"
                Next

                ' 1 + 6 × 31 = 187 values with no column list, in the order A, B, C, previous
                ' home, practitioner, visit; the table's columns must follow that layout.
                Cmd.CommandText = "INSERT INTO [E_患者シート（施術）] VALUES('" & 患者ID & "'" & _
                                                                            Sejutsu1SQL & _
                                                                            Sejutsu2SQL & _
                                                                            Sejutsu3SQL & _
                                                                            ZenkankaSQL & _
                                                                            SejutsushaSQL & _
                                                                            KojinSQL & ")"

                ' One previous-home value per day control is added in day order, so positional
                ' binding matches the @前患家名 placeholders. A day with neither A nor B checked
                ' stores an empty name, and padded days already carry a literal ''.
                Cmd.Parameters.Clear()
                For row As Integer = 0 To .Ctrl_日.Length - 1
                    If .Ctrl_施術A(row).Checked = True OrElse .Ctrl_施術B(row).Checked = True Then
                        Cmd.Parameters.Add("@前患家名" & idx, OleDb.OleDbType.VarChar).Value = .Ctrl_前患家名(row).Text
                    Else
                        Cmd.Parameters.Add("@前患家名" & idx, OleDb.OleDbType.VarChar).Value = ""
                    End If
                Next


                Cmd.ExecuteNonQuery()

            End With

            'トランザクション終了
            OLETxn.Commit()

        Catch ex As Exception
            ' Rollback undoes the deletes and any inserts done so far, so the database keeps the
            ' previous save. Changes made on the forms during the save stay, such as unchecked
            ' second-set boxes or a symbol added to the combo list.
            If OLETxn IsNot Nothing Then OLETxn.Rollback()
            MessageBox.Show("エラーが発生しました。保存処理を中断します。" & vbNewLine & ex.Message, "保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Err.Clear resets the legacy Err object; the caller learns of the failure only
            ' through the False result.
            Err.Clear()
            Return False
        End Try

        '変更比較用データ更新
        With F傷病シート
            ' Reached only after a successful commit. The trimmed onset date becomes the new
            ' baseline, so a later comparison against these fields treats the saved date as
            ' unchanged.
            If K発病年号 <> .発病年号.Text.Trim OrElse
               K発病年 <> .発病年.Text.Trim OrElse
               K発病月 <> .発病月.Text.Trim OrElse
               K発病日 <> .発病日.Text.Trim Then
                K発病年号 = .発病年号.Text.Trim
                K発病年 = .発病年.Text.Trim
                K発病月 = .発病月.Text.Trim
                K発病日 = .発病日.Text.Trim
            End If
        End With

        Return True

    End Function



    '-----------------------------------------------------------
    '　医師マスタ登録処理
    '-----------------------------------------------------------
    Public Sub M医師マスタ登録(ByRef 医師名 As Object, ByRef フリガナ As Object, ByRef 病院名 As Object, ByRef 住所 As Object)

        '重複チェック
        Cmd.CommandText = "SELECT 医師ID FROM [M_医師] WHERE (医師名='" & Replace(医師名.Text.Trim, "'", "''") & "') AND (病院名='" & Replace(病院名.Text.Trim, "'", "''") & "')"
        ' Duplicate check uses the doctor name plus the hospital name, so the same name at another
        ' hospital becomes a new entry. The arguments are late-bound controls read through .Text.
        ' Every statement runs on the shared Cmd, and so inside the caller's transaction when one
        ' is bound.
        Dim Code As String = Convert.ToString(Cmd.ExecuteScalar)

        If String.IsNullOrEmpty(Code) = True Then
            '個数取得
            Cmd.CommandText = "SELECT MAX(医師ID) AS ID FROM [M_医師]"
            ' The new ID is the maximum plus one as a three-digit string: "007" gives "008", an
            ' empty table gives "001", and "999" gives "1000", since D3 only sets a minimum width.
            Code = Convert.ToString(Cmd.ExecuteScalar)
            If String.IsNullOrEmpty(Code) = True Then Code = "0"

            'マスタ登録
            Cmd.CommandText = "INSERT INTO [M_医師] VALUES('" & String.Format("{0:D3}", Integer.Parse(Code) + 1) & "',@医師名,@フリガナ,@病院名,@住所,'')"
            ' Clears the parameters left by the caller's last statement, then binds these four in
            ' placeholder order; the last column is stored as an empty string.
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@医師名", OleDb.OleDbType.VarChar).Value = 医師名.Text.Trim
            Cmd.Parameters.Add("@フリガナ", OleDb.OleDbType.VarChar).Value = フリガナ.Text.Trim
            Cmd.Parameters.Add("@病院名", OleDb.OleDbType.VarChar).Value = 病院名.Text.Trim
            Cmd.Parameters.Add("@住所", OleDb.OleDbType.VarChar).Value = 住所.Text.Trim
            Cmd.ExecuteNonQuery()

        End If

    End Sub

    '-----------------------------------------------------------
    '　印刷シート設定処理
    '-----------------------------------------------------------
    Public Sub 印刷シート設定()

        ' Every flag and count is module-wide and this routine only sets the values that apply, so
        ' all of them start from zero here; F_鍼FLG and Z_肢数, for example, are incremented below.
        F_マッサージFLG = 0
        F_変形徒手FLG = 0
        F_温罨法FLG = 0
        F_鍼FLG = 0
        F_灸FLG = 0
        F_電療FLG = 0
        F_電気鍼FLG = 0
        F_電気温灸器FLG = 0
        F_電気光線器具FLG = 0
        F_往療FLG = 0
        Z_料金FLG = 0
        Z_初療日 = 0
        Z_初検料FLG = 0
        Z_部位数 = 0
        Z_部位数2 = 0
        Z_肢数 = 0
        Z_鍼灸 = 0
        Z_術数 = 0
        Z_まる福自己負担額 = 0
        Z_施術報告書交付料 = 0
        Z_施術報告書交付日 = 0
        Z_特別地域金額 = 0


        Z_マ躰幹 = 0
        Z_マ右上肢 = 0
        Z_マ左上肢 = 0
        Z_マ右下肢 = 0
        Z_マ左下肢 = 0
        Z_マ躰幹2 = 0
        Z_マ右上肢2 = 0
        Z_マ左上肢2 = 0
        Z_マ右下肢2 = 0
        Z_マ左下肢2 = 0
        Z_変右上肢 = 0
        Z_変左上肢 = 0
        Z_変右下肢 = 0
        Z_変左下肢 = 0

        ' The report dataset is emptied here and レセプト印刷データ作成 only adds rows, so that routine has
        ' to run after this one.
        repDataSet.Clear()


        With 患者シート

            '施術種別取得
            If .Opt_マッサージ.Checked = True Then

                '施術別セット
                Z_施術別 = 0

                'マッサージFLG
                If .マッサージ部位数.SelectedIndex >= 1 Then
                    ' A massage region count is used only for list index 1 and above; index 0
                    ' leaves the flag at 0 and skips both region sets.
                    F_マッサージFLG = 1
                    Z_部位数 = Integer.Parse(.マッサージ部位数.Text)

                    ' Body-chart boxes fold into five regions. The trunk comes from front trunk,
                    ' back neck, back trunk or lower back. Each upper limb comes from its front
                    ' arm, back shoulder or back arm, and each lower limb from its front or back
                    ' leg. For example, back neck plus left front leg sets trunk and left lower
                    ' limb.
                    If .Chk_前体幹.Checked = True OrElse
                       .Chk_後首.Checked = True OrElse
                       .Chk_後体幹.Checked = True OrElse
                       .Chk_後腰.Checked = True Then Z_マ躰幹 = 1

                    If .Chk_前右腕.Checked = True OrElse
                       .Chk_後右肩.Checked = True OrElse
                       .Chk_後右腕.Checked = True Then Z_マ右上肢 = 1

                    If .Chk_前左腕.Checked = True OrElse
                       .Chk_後左肩.Checked = True OrElse
                       .Chk_後左腕.Checked = True Then Z_マ左上肢 = 1

                    If .Chk_前右足.Checked = True Or .Chk_後右足.Checked = True Then Z_マ右下肢 = 1

                    If .Chk_前左足.Checked = True Or .Chk_後左足.Checked = True Then Z_マ左下肢 = 1

                    '部位数2
                    If .マッサージ部位数2.SelectedIndex >= 1 Then
                        ' The second set is read only when its own count is chosen, and only
                        ' inside a chosen first set.
                        Z_部位数2 = Integer.Parse(.マッサージ部位数2.Text)

                        If .Chk_前体幹2.Checked = True OrElse
                           .Chk_後首2.Checked = True OrElse
                           .Chk_後体幹2.Checked = True OrElse
                           .Chk_後腰2.Checked = True Then Z_マ躰幹2 = 1

                        If .Chk_前右腕2.Checked = True OrElse
                           .Chk_後右肩2.Checked = True OrElse
                           .Chk_後右腕2.Checked = True Then Z_マ右上肢2 = 1

                        If .Chk_前左腕2.Checked = True OrElse
                           .Chk_後左肩2.Checked = True OrElse
                           .Chk_後左腕2.Checked = True Then Z_マ左上肢2 = 1

                        If .Chk_前右足2.Checked = True Or .Chk_後右足2.Checked = True Then Z_マ右下肢2 = 1

                        If .Chk_前左足2.Checked = True Or .Chk_後左足2.Checked = True Then Z_マ左下肢2 = 1
                    End If
                End If

                '温罨法FLG
                If .温罨法等.SelectedIndex = 1 Then
                    ' The warm-compress flag equals the list index for indices 1 and 2; any other
                    ' index leaves it at 0.
                    F_温罨法FLG = 1
                ElseIf .温罨法等.SelectedIndex = 2 Then
                    F_温罨法FLG = 2
                End If

                '変形徒手FLG
                If .Chk_右上肢.Checked = True OrElse
                   .Chk_左上肢.Checked = True OrElse
                   .Chk_右下肢.Checked = True OrElse
                   .Chk_左下肢.Checked = True Then
                    ' Set when any limb is checked, and Z_肢数 then counts the checked limbs; for
                    ' example right upper plus both lower limbs gives 3.
                    F_変形徒手FLG = 1

                    If .Chk_右上肢.Checked = True Then
                        Z_変右上肢 = 1
                        Z_肢数 += 1
                    End If
                    If .Chk_左上肢.Checked = True Then
                        Z_変左上肢 = 1
                        Z_肢数 += 1
                    End If
                    If .Chk_右下肢.Checked = True Then
                        Z_変右下肢 = 1
                        Z_肢数 += 1
                    End If
                    If .Chk_左下肢.Checked = True Then
                        Z_変左下肢 = 1
                        Z_肢数 += 1
                    End If

                End If

            ElseIf .Opt_鍼灸.Checked = True Then

                'FLG
                Z_施術別 = 1
                ' Treatment content is the list index when it is 1 or more, else it stays 0.
                If .鍼灸施術内容.SelectedIndex >= 1 Then Z_鍼灸 = .鍼灸施術内容.SelectedIndex


                '術数
                Select Case Z_鍼灸
                    Case 1
                        ' Technique count: content 1 or 2 gives 1, and everything else gives 2,
                        ' including 0 when nothing is selected.
                        Z_術数 = 1
                    Case 2
                        Z_術数 = 1
                    Case Else
                        Z_術数 = 2
                End Select

                '電療器具
                If .Chk_電気針.Checked = True Then F_電気鍼FLG = 1
                If .Chk_電気温灸器.Checked = True Then F_電気温灸器FLG = 1
                If .Chk_電気光線器具.Checked = True Then F_電気光線器具FLG = 1

            End If

            '往療FLG
            If .Opt_往療あり.Checked = True Then
                F_往療FLG = 1
            End If


            ' Only a positive まる福 value fills the co-pay ratio and amount. A blank amount is read
            ' as 0 here rather than throwing as it does in データ保存.
            Z_まる福種別 = .まる福.SelectedValue

            If Z_まる福種別 > 0 Then
                '自己負担割合
                If .Opt_自己負担なし.Checked = True Then
                    Z_まる福自己負担割合 = 0
                ElseIf .Opt_自己負担1割.Checked = True Then
                    Z_まる福自己負担割合 = 1
                ElseIf .Opt_自己負担額.Checked = True Then
                    Z_まる福自己負担割合 = 2
                End If

                '自己負担額
                Z_まる福自己負担額 = Integer.Parse(IIf(String.IsNullOrEmpty(.自己負担額.Text.Trim), 0, .自己負担額.Text.Trim))
            End If


            '施術報告書交付料
            If F報告書シート.chk_交付.Checked Then
                ' The issue fee comes from T_施術報告書交付料 only when 交付 is checked. The issue day goes
                ' through TryParse, so unreadable text leaves Z_施術報告書交付日 at 0.
                Z_施術報告書交付料 = T_施術報告書交付料
                Integer.TryParse(F報告書シート.交付日.Text, Z_施術報告書交付日)
            End If


            '料金FLG/料金端数処理取得
            Cmd.CommandText = "SELECT 料金FLG,料金端数処理 FROM [M_保険種別] WHERE 保険種別ｺｰﾄﾞ=" & Integer.Parse(.保険種別.SelectedValue)
            ' Only 料金FLG is read from the row; when no row matches the insurance type, Z_料金FLG
            ' keeps its reset value of 0.
            Rdr = Cmd.ExecuteReader
            If Rdr.HasRows Then
                Rdr.Read()
                Z_料金FLG = Rdr("料金FLG")
            End If
            Rdr.Close()

            '負担割合ｾｯﾄ
            If .Opt_高齢負担1割.Checked = True Then Z_負担割合 = 1
            ' The print burden is the plain number of tenths: the 高齢 and regular 2割 and 3割 options
            ' both map to 2 and 3, and 負担なし maps to 0.
            If .Opt_高齢負担2割.Checked = True Then Z_負担割合 = 2
            If .Opt_高齢負担3割.Checked = True Then Z_負担割合 = 3

            If .Opt_負担3割.Checked = True Then Z_負担割合 = 3
            If .Opt_負担2割.Checked = True Then Z_負担割合 = 2
            If .Opt_負担なし.Checked = True Then Z_負担割合 = 0

            '初療日セット
            Dim syotyoubi As Date
            ' The first-treatment day is kept only when that date falls in the billing month of
            ' M月度. For example, a first treatment on day 12 of the same year and month gives 12,
            ' while any other month or an unparseable date leaves 0.
            If Date.TryParse(
                F傷病シート.初療年号.Text &
                F傷病シート.初療年.Text.Trim & "年" &
                F傷病シート.初療月.Text.Trim & "月" &
                F傷病シート.初療日.Text.Trim & "日", CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, syotyoubi) Then

                Dim syotyou As String = syotyoubi.ToString("yyyy/MM")
                Dim gessyotitu As String = Date.Parse(M月度).ToString("yyyy/MM")

                If syotyou = gessyotitu Then
                    Z_初療日 = syotyoubi.Day
                End If

            End If


            '往療明細クリア
            Dim i As Int32
            ' Every visit-detail slot is cleared so values from a previous patient do not linger.
            ' Slot 0 then gets the clinic itself, and slots 1 onward mirror M往療明細データ shifted by
            ' one.
            For i = 0 To Z_往療明細.Length - 1
                Z_往療明細(i).前患家名 = ""
                Z_往療明細(i).住所 = ""
                Z_往療明細(i).距離 = 0
                Z_往療明細(i).特別地域 = 0
            Next

            '施術所を往療明細にコピー
            Z_往療明細(0).前患家名 = .施術所_前患家名.Text
            Z_往療明細(0).住所 = .施術所_住所.Text
            ' A blank clinic distance is read as 0.
            Z_往療明細(0).距離 = Double.Parse(IIf(String.IsNullOrEmpty(.施術所_距離.Text.Trim), 0, .施術所_距離.Text))
            Z_往療明細(0).特別地域 = IIf(.施術所_特別地域.Checked = True, 1, 0)


            '往療明細転記
            Dim n As Int32
            For n = 1 To Z_往療明細.Length - 1
                ' Unused entries are skipped, so their slots stay cleared; for example M往療明細データ(2)
                ' lands in Z_往療明細(3).
                If String.IsNullOrEmpty(M往療明細データ(n - 1).前患家名) = False Then
                    Z_往療明細(n).前患家名 = M往療明細データ(n - 1).前患家名
                    Z_往療明細(n).住所 = M往療明細データ(n - 1).住所
                    Z_往療明細(n).距離 = Double.Parse(IIf(String.IsNullOrEmpty(M往療明細データ(n - 1).距離), 0, M往療明細データ(n - 1).距離))
                    Z_往療明細(n).特別地域 = M往療明細データ(n - 1).特別地域
                End If
            Next

        End With

        '施術内容クリア
        Dim j As Int32
        ' Per-day detail is cleared over the whole array, not just the days on screen, so days
        ' beyond the month's day controls stay zero.
        For j = 0 To Z_施術明細.Length - 1
            Z_施術明細(j).日 = 0
            Z_施術明細(j).施術A = 0
            Z_施術明細(j).施術B = 0
            Z_施術明細(j).施術C = 0
            Z_施術明細(j).前患家名 = ""
            Z_施術明細(j).往療距離 = 0
            Z_施術明細(j).施術者番号 = 0
            Z_施術明細(j).訪問FLG = 0
        Next

        '施術内容転記
        With F施術シート
            For n As Int32 = 0 To .Ctrl_日.Length - 1
                ' The day number is the control index plus one.
                Z_施術明細(n).日 = n + 1

                If .Ctrl_施術A(n).Checked = True Then
                    ' Stores the day's 施術FLG text, converted implicitly to the field's type.
                    Z_施術明細(n).施術A = .Ctrl_施術FLG(n).Text
                End If

                If .Ctrl_施術B(n).Checked = True Then
                    Z_施術明細(n).施術B = 1
                End If

                If .Ctrl_施術C(n).Checked = True Then
                    Z_施術明細(n).施術C = 1
                End If

                ' A previous home is taken only when something past the first list entry is
                ' selected, and only then is the visit code read. Unlike データ保存, the caption is
                ' read here without checking whether the visit box is ticked.
                If .Ctrl_前患家名(n).SelectedIndex > 0 Then

                    Z_施術明細(n).前患家名 = .Ctrl_前患家名(n).Text

                    Select Case .Ctrl_訪問(n).Text
                        Case "訪１"
                            Z_施術明細(n).訪問FLG = 1
                        Case "訪２"
                            Z_施術明細(n).訪問FLG = 2
                        Case "訪３"
                            Z_施術明細(n).訪問FLG = 3
                        Case "訪４"
                            Z_施術明細(n).訪問FLG = 4
                        Case Else
                            Z_施術明細(n).訪問FLG = 0
                    End Select

                    'レセプト印字用
                    For z = 0 To Z_往療明細.Length - 1
                        ' Looks the home up by name in Z_order and copies the first match's
                        ' distance, address and special-area flag. Slot 0 is the clinic, so a day
                        ' marked with the clinic's name gets the clinic distance, and a name with
                        ' no match leaves the distance at 0.
                        If Z_施術明細(n).前患家名 = Z_往療明細(z).前患家名 Then

                            Z_施術明細(n).往療距離 = Z_往療明細(z).距離
                            Z_施術明細(n).往療住所 = Z_往療明細(z).住所
                            Z_施術明細(n).特別地域 = Z_往療明細(z).特別地域

                            Exit For
                        End If
                    Next
                End If

                '施術者番号
                Z_施術明細(n).施術者番号 = IIf(String.IsNullOrEmpty(.Ctrl_施術者番号(n).Text), 0, .Ctrl_施術者番号(n).Text)

                '項目別日数

                If Z_施術別 = 1 Then
                    '鍼灸

                    '施術別日数
                    If .Ctrl_施術A(n).Checked = True AndAlso .Ctrl_施術B(n).Checked = False Then F_鍼FLG += 1
                    ' Acupuncture day counts work like this. A without B adds to F_鍼FLG, B without
                    ' A adds to F_灸FLG, and a day with both adds to neither. C adds to F_電療FLG on
                    ' its own. For example, three A-only days and two A-plus-B days give 3 and 0.
                    If .Ctrl_施術A(n).Checked = False AndAlso .Ctrl_施術B(n).Checked = True Then F_灸FLG += 1
                    '電療日数
                    If .Ctrl_施術C(n).Checked = True Then F_電療FLG += 1

                End If

            Next

            '初検料FLG
            If .Chk_初検料.Checked = True Then Z_初検料FLG = 1
        End With

        '--------------------------------------------------------
        '　施術明細集計
        '--------------------------------------------------------
        施術明細集計(患者シート.患者ID.Text, M月度)

        'レセプト内訳データ作成
        レセプト内訳データ作成(患者シート.患者ID.Text)

    End Sub


    '-----------------------------------------------------------
    '　レセプト印刷用データ作成処理
    '-----------------------------------------------------------
    Public Sub レセプト印刷データ作成()

        ' Builds one row in each of six report tables from the forms, the module-wide M settings
        ' and the Z_ and F_ state left by 印刷シート設定, so that routine must run first. Rows are only
        ' added here; emptying repDataSet relies on its Clear call.
        Dim 申請者FLG As Integer
        Dim 患者ID As String = 患者シート.患者ID.Text

        ' Principal or agent name, postal code and address, filled by the agent mode below.
        Dim 委任人名 As String = ""
        Dim 委任人郵便番号 As String = ""
        Dim 委任人住所 As String = ""

        ' Clinic contact fields for the まる福 section, filled only in its non-reimbursement branch.
        Dim 施術所住所 As String = ""
        Dim 施術所FAX番号 As String = ""

        Dim 施術所名 As String
        ' The submission institution starts as the massage or acupuncture code chosen by Z_施術別,
        ' and may be replaced below for an out-of-prefecture insurer.
        If Z_施術別 = 0 Then
            施術所名 = M機関CD_マ
        Else
            施術所名 = M機関CD_鍼
        End If

        Dim 振込依頼人 As String = ""
        Dim 振込依頼先郵便番号 As String = ""
        Dim 振込依頼先連絡先 As String = ""
        Dim 振込依頼人連絡先 As String = ""
        Dim 振込依頼先名 As String = ""
        Dim 振込依頼先住所 As String = ""

        ' Payee name, postal code, address and phone start as the insured person's details from
        ' the insurance-card sheet; later branches blank some of them.
        With F保険証シート
            振込依頼人 = .氏名.Text.Trim
            振込依頼先郵便番号 = .郵便番号.Text.Trim
            振込依頼先連絡先 = .住所.Text.Trim
            振込依頼人連絡先 = .電話番号.Text.Trim

            振込依頼先名 = .氏名.Text.Trim
            振込依頼先住所 = .住所.Text.Trim

        End With

        ' Applicant fields for the まる福 section; they stay empty unless a まる福 type is set.
        Dim 患者名 As String = ""
        Dim 患者住所 As String = ""
        Dim 患者郵便番号 As String = ""
        Dim 患者連絡先 As String = ""
        Dim 施術所連絡先 As String = ""
        Dim 施術者登録番号 As String = ""

        Dim 振込依頼先預金種別 As Integer = 0
        Dim 振込依頼先金融機関名 As String = ""
        Dim 振込依頼先種別 As Integer = 0
        Dim 振込依頼先支店名 As String = ""
        Dim 振込依頼先支店種別 As Integer = 0
        Dim 振込依頼先口座番号 As String = ""
        Dim 振込依頼先口座名義 As String = ""
        Dim 振込依頼先口座名義金額_カナ As String = ""
        Dim 振込依頼先金融機関CD As String
        Dim 振込依頼先支店CD As String

        'まる福用振込先
        Dim マル預金種別 As Integer = 0
        Dim マル金融機関名 As String = ""
        Dim マル金融機関種別 As Integer = 0
        Dim マル支店名 As String = ""
        Dim マル支店種別 As Integer = 0
        Dim マル口座番号 As String = ""
        Dim マル口座名義 As String = ""
        Dim マル口座名義金額_カナ As String = ""

        Dim 法定FLG As Integer = 0
        Dim レ施術者番号 As Integer = 0
        Dim レ支払機関 As Integer = 0
        Dim レ委任代理人 As Integer = 0
        Dim レ保種略称 As String = ""

        Dim マル略称 As String = ""

        '福祉集計期間（自）
        Dim 福祉対象期間自_年号 As String = ""
        Dim 福祉対象期間自_年 As String = ""
        Dim 福祉対象期間自_月 As String = ""
        Dim 福祉対象期間至_日 As String = ""

        '福祉集計期間（至）
        Dim 福祉対象期間至_年号 As String = ""
        Dim 福祉対象期間至_年 As String = ""
        Dim 福祉対象期間至_月 As String = ""
        Dim 提出日 As String = ""

        '委任日
        Dim 委任年号 As String = ""
        Dim 委任年 As String = ""
        Dim 委任月 As String = ""
        Dim 委任日 As String = ""

        '余白
        Dim 委任期間の上余白 As Integer = 1
        Dim レ委任代理人名の上余白 As Integer = 1
        Dim レ委任代理人住所上の余白 As Integer = 1

        'レセプト用の印刷設定読込
        Dim MgSUB As String = "委任欄"
        ' Only the name margin of the 委任欄 section is read from the print settings; the other
        ' margins stay at 1.
        Dim MgNAME As String = "NAME"
        Dim MgD_STD As Short = 0
        レ委任代理人名の上余白 = 余白設定読込(MgSUB, MgNAME, MgD_STD)
        Dim 施術者名の上余白 As Integer = 1
        Dim 施術者名の左余白 As Integer = 1
        Dim 施術所住所の上余白 As Integer = 1

        '県番号取得
        Dim KenBANGOU As Integer
        ' The insurer number is parsed as an integer, or 0 if it is not numeric. KenBANGOU2 takes
        ' the third and fourth characters of its eight-digit zero-padded form: 271234 pads to
        ' 00271234 and gives "27", and a blank number gives "00".
        Integer.TryParse(F保険証シート.保険者番号.Text.Trim, KenBANGOU)
        Dim KenBANGOU2 As String = Mid(String.Format("{0:D8}", KenBANGOU), 3, 2)


        '種別情報
        Cmd.CommandText = "SELECT 法定FLG,料金端数処理,ﾚｾﾌﾟﾄ施術者番号,ﾚｾﾌﾟﾄ支払機関,ﾚｾﾌﾟﾄ委任代理人,ﾚｾﾌﾟﾄ保種略称 FROM [M_保険種別] WHERE 保険種別ｺｰﾄﾞ=" & 患者シート.保険種別.SelectedValue
        ' Reads the receipt settings for the selected insurance type; with no matching row every
        ' value keeps its default of 0 or empty. Only the short name goes through ToString, so a
        ' NULL there becomes an empty string.
        Rdr = Cmd.ExecuteReader
        If Rdr.HasRows Then
            Rdr.Read()

            法定FLG = Rdr("法定FLG")
            レ施術者番号 = Rdr("ﾚｾﾌﾟﾄ施術者番号")
            レ支払機関 = Rdr("ﾚｾﾌﾟﾄ支払機関")
            レ委任代理人 = Rdr("ﾚｾﾌﾟﾄ委任代理人")
            レ保種略称 = Rdr("ﾚｾﾌﾟﾄ保種略称").ToString
        End If
        Rdr.Close()

        '委任期間印刷設定
        If String.IsNullOrEmpty(F保険証シート.保険者番号.Text.Trim) = False Then
            ' A per-insurer row in M_印刷設定 overrides the agent setting that came from the insurance
            ' type.
            Cmd.CommandText = "SELECT 施術者番号,委任代理人 FROM [M_印刷設定] WHERE 保険者番号='" & Replace(F保険証シート.保険者番号.Text.Trim, "'", "''") & "'"
            Rdr = Cmd.ExecuteReader
            If Rdr.HasRows Then
                Rdr.Read()
                レ委任代理人 = Rdr("委任代理人")
            End If
            Rdr.Close()
        End If


        '委任人データ作成
        Select Case レ委任代理人
            ' Agent mode 0 copies the principal's name and address, and 1 copies the agent's. Mode
            ' 2 marks reimbursement to the patient through Z_償還払FLG and blanks the payee name and
            ' address, while mode 3 only blanks them. Any other value leaves the 委任人 fields empty.
            Case 0
                '委任人
                委任人名 = M委任人名
                委任人郵便番号 = M委任人郵便番号
                委任人住所 = M委任人住所

            Case 1
                '代理人
                委任人名 = M代理人名
                委任人郵便番号 = M代理人郵便番号
                委任人住所 = M代理人住所

            Case 2
                Z_償還払FLG = 1
                '患者個人への償還払
                振込依頼先名 = ""
                振込依頼先住所 = ""

            Case 3
                '償還払（代理人振込）
                振込依頼先名 = ""
                振込依頼先住所 = ""

        End Select

        ' Bank details are filled only when the payment institution setting is not 1 or the
        ' insurer's prefecture digits differ from M県番号; otherwise every account field stays empty
        ' or 0.
        If レ支払機関 <> 1 OrElse KenBANGOU2 <> M県番号 Then

            '振込先データ作成
            Select Case レ委任代理人
                ' Modes 2 and 3 take no account, so the account fields stay empty for them.
                Case 0
                    '委任人
                    振込依頼先預金種別 = M預金種別
                    振込依頼先金融機関名 = M金融機関名
                    振込依頼先種別 = M金融機関種別
                    振込依頼先金融機関CD = M金融機関CD
                    振込依頼先支店名 = M支店名
                    振込依頼先支店種別 = M支店種別
                    振込依頼先支店CD = M支店CD
                    振込依頼先口座番号 = M口座番号
                    振込依頼先口座名義 = M口座名義人
                    振込依頼先口座名義金額_カナ = M口座名義金額ｶﾅ

                Case 1
                    '代理人
                    振込依頼先預金種別 = M代理人預金種別
                    振込依頼先金融機関名 = M代理人金融機関名
                    振込依頼先種別 = M代理人金融機関種別
                    振込依頼先金融機関CD = M代理人金融機関CD
                    振込依頼先支店名 = M代理人支店名
                    振込依頼先支店種別 = M代理人支店種別
                    振込依頼先支店CD = M代理人支店CD
                    振込依頼先口座番号 = M代理人口座番号
                    振込依頼先口座名義 = M代理人口座名義人
                    振込依頼先口座名義金額_カナ = M代理人口座名義金額ｶﾅ

                Case 2
                    '患者個人への償還払

                Case 3
                    '償還払（代理人振込）

            End Select

            ' Appends a suffix to the bank name by its type code 1 to 4; a name stored as X with
            ' type 2 prints as X金庫, and any other code leaves the name as stored.
            Select Case 振込依頼先種別
                Case 1
                    振込依頼先金融機関名 = 振込依頼先金融機関名 & "銀行"
                Case 2
                    振込依頼先金融機関名 = 振込依頼先金融機関名 & "金庫"
                Case 3
                    振込依頼先金融機関名 = 振込依頼先金融機関名 & "農協"
                Case 4
                    振込依頼先金融機関名 = 振込依頼先金融機関名 & "組合"
            End Select

            ' The branch name gets a suffix the same way; for example type 3 appends 出張所, and
            ' codes outside 1 to 4 add nothing.
            Select Case 振込依頼先支店種別
                Case 1
                    振込依頼先支店名 = 振込依頼先支店名 & "本店"
                Case 2
                    振込依頼先支店名 = 振込依頼先支店名 & "支店"
                Case 3
                    振込依頼先支店名 = 振込依頼先支店名 & "出張所"
                Case 4
                    振込依頼先支店名 = 振込依頼先支店名 & "代理店"
            End Select


        End If

        ' The practitioner number that prints depends on the type setting: 1 selects M施術者登録番号,
        ' anything else M登録記号番号.
        If レ施術者番号 = 1 Then
            施術者登録番号 = M施術者登録番号
        Else
            施術者登録番号 = M登録記号番号
        End If


        'まる福
        If Z_まる福種別 > 0 Then

            'まる福略称取得
            Cmd.CommandText = "SELECT 略称,申請者FLG FROM [M_まる福] WHERE (種別ｺｰﾄﾞ=" & 患者シート.まる福.SelectedValue & ")"
            ' The まる福 short name and applicant flag come from M_まる福. Without a matching row,
            ' 申請者FLG keeps Integer's default of 0 and the patient's own name is used.
            Rdr = Cmd.ExecuteReader

            If Rdr.HasRows Then
                Rdr.Read()
                マル略称 = Rdr("略称").ToString
                申請者FLG = Rdr("申請者FLG")
            End If
            Rdr.Close()

            '患者名
            If 申請者FLG = 0 Then
                患者名 = 患者シート.患者名.Text.TrimEnd
            Else
                患者名 = 振込依頼人
            End If

            ' When this is not a reimbursement, the applicant block is filled from the payee and
            ' principal values captured earlier. The まる福 account always comes from the principal's
            ' M account settings, with the same bank and branch suffix rules.
            If Z_まる福償還払FLG = 0 Then
                '--------------------------------
                '　申請者情報（償還払でない場合）
                '--------------------------------
                患者住所 = 患者名
                患者連絡先 = 振込依頼先連絡先
                患者郵便番号 = 振込依頼先郵便番号
                施術所連絡先 = 振込依頼人連絡先
                施術所住所 = M委任人名
                施術所FAX番号 = M委任人住所

                '振込先指定
                マル預金種別 = M預金種別
                マル金融機関名 = M金融機関名
                マル金融機関種別 = M金融機関種別
                マル支店名 = M支店名
                マル支店種別 = M支店種別
                マル口座番号 = M口座番号
                マル口座名義 = M口座名義人
                マル口座名義金額_カナ = M口座名義金額ｶﾅ

                Select Case マル金融機関種別
                    Case 1
                        マル金融機関名 = マル金融機関名 & "銀行"
                    Case 2
                        マル金融機関名 = マル金融機関名 & "金庫"
                    Case 3
                        マル金融機関名 = マル金融機関名 & "農協"
                    Case 4
                        マル金融機関名 = マル金融機関名 & "組合"
                End Select

                Select Case マル支店種別
                    Case 1
                        マル支店名 = マル支店名 & "本店"
                    Case 2
                        マル支店名 = マル支店名 & "支店"
                    Case 3
                        マル支店名 = マル支店名 & "出張所"
                    Case 4
                        マル支店名 = マル支店名 & "代理店"
                End Select

            End If


        End If

        ' Patient reimbursement blanks the payee's own contact fields. This comes after the まる福
        ' block, which has already copied the insured's name and contact details into the
        ' applicant fields.
        If レ委任代理人 = 2 Then
            '償還払（患者へ）
            振込依頼人 = ""
            振込依頼先郵便番号 = ""
            振込依頼先連絡先 = ""
            振込依頼人連絡先 = ""

        End If

        'レセプト提出先
        If 法定FLG <= 3 AndAlso KenBANGOU2 <> M県番号 Then
            ' For legal categories up to 3 with an out-of-prefecture insurer, the institution
            ' switches to the first or second configured out-of-prefecture code whose prefecture
            ' digits match; if neither matches, the earlier code stays.
            If KenBANGOU2 = M機関県外_県番号1 Then
                施術所名 = M機関県外_機関CD1
            ElseIf KenBANGOU2 = M機関県外_県番号2 Then
                施術所名 = M機関県外_機関CD2
            End If
        End If

        Dim 施術事由 As Integer = 0

        ' Same outcome mapping as データ保存: index 0 to 3 gives 1 to 4, otherwise 0. A value of 1
        ' selects month-end days in the date rules below.
        Select Case F施術シート.転帰.SelectedIndex
            Case 0
                施術事由 = 1
            Case 1
                施術事由 = 2
            Case 2
                施術事由 = 3
            Case 3
                施術事由 = 4
        End Select

        ' Scratch date re-parsed from M月度 before each use; M月度 must parse as a date or this method
        ' throws.
        Dim gessinitai As Date

        '-------------------------------------------------------------
        '　患者シートデータセット
        '-------------------------------------------------------------

        Dim R患者情報 As DataRow = repDataSet.tblレセプト患者.NewRow

        'まとめ情報セット

        With 患者シート

            ' Each part is padded to two characters and right-aligned. The # format has no effect
            ' because the arguments are strings, so year 5, month 4 and day 12 give " 5年  4月
            ' 12日生".
            Dim 生年月日str As String = ""
            生年月日str &= String.Format("{0,2:#}", .年.Text) & "年 "
            生年月日str &= String.Format("{0,2:#}", .月.Text) & "月 "
            生年月日str &= String.Format("{0,2:#}", .日.Text) & "日生"

            ' The print burden is the number of tenths, and KoureiShinTai marks the three 高齢
            ' options; later checks override earlier ones.
            Dim FutanWari As Integer = 0
            Dim KoureiShinTai As Integer = 0
            If .Opt_高齢負担1割.Checked = True Then
                FutanWari = 1
                KoureiShinTai = 1
            End If
            If .Opt_高齢負担2割.Checked = True Then
                FutanWari = 2
                KoureiShinTai = 1
            End If
            If .Opt_高齢負担3割.Checked = True Then
                FutanWari = 3
                KoureiShinTai = 1
            End If

            If .Opt_負担3割.Checked = True Then
                FutanWari = 3
            End If
            If .Opt_負担2割.Checked = True Then
                FutanWari = 2
            End If
            If .Opt_負担なし.Checked = True Then
                FutanWari = 0
            End If

            ' ZokuCD is 1 only for a relationship other than 本人 without the 世帯主でない本人 box;
            ' otherwise it is 0.
            Dim ZokuCD As Integer = 0
            If .続柄.Text <> "本人" AndAlso .Chk_世帯主でない本人.Checked = False Then
                ZokuCD = 1
            End If

            ' ZokuCD2 starts at 2 for 本人 and 6 otherwise, then is overridden: 高齢 1割 or 2割 gives 8,
            ' regular 2割 gives 4, and 高齢 3割 gives 0. A family member on regular 2割 gets 4, and a
            ' 本人 on regular 3割 keeps 2.
            Dim ZokuCD2 As Integer = 0
            If .続柄.Text = "本人" Then
                ZokuCD2 = 2
            Else
                ZokuCD2 = 6
            End If
            If FutanWari = 1 AndAlso KoureiShinTai = 1 Then
                ZokuCD2 = 8
            End If
            If FutanWari = 2 Then
                If KoureiShinTai = 1 Then
                    ZokuCD2 = 8
                Else
                    ZokuCD2 = 4
                End If
            End If
            If FutanWari = 3 AndAlso KoureiShinTai = 1 Then
                ZokuCD2 = 0
            End If


            ' Columns are filled by index, so these indexes must follow tblレセプト患者's column order;
            ' the visit columns just below are set by name instead.
            R患者情報(0) = 患者ID                                                                   '患者ID
            R患者情報(1) = .患者名.Text.TrimEnd                                                     '患者名
            R患者情報(2) = .カナ.Text.Trim                                                          'カナ
            R患者情報(3) = Z_施術別                                                                 '施術別
            R患者情報(4) = IIf(.Opt_男性.Checked = True, 0, 1)                                      '男女FLG
            R患者情報(5) = IIf(.年号.SelectedValue = Nothing, 0, .年号.SelectedValue)               '生年月日（年号）
            R患者情報(6) = IIf(.年号.Text = Nothing, 0, .年号.Text)                                 '生年月日（年号名）
            R患者情報(7) = .年.Text                                                                 '生年月日（年）
            R患者情報(8) = .月.Text                                                                 '生年月日（月）
            R患者情報(9) = .日.Text                                                                 '生年月日（日）
            R患者情報(10) = 生年月日str                                                             '生年月日文字列
            R患者情報(11) = .続柄.Text.Trim
            R患者情報(12) = IIf(.Chk_世帯主でない本人.Checked = True, 1, 0)                         '世帯主でない本人FLG
            R患者情報(13) = .保険種別.SelectedValue
            R患者情報(14) = .保険種別.Text                                                          '保険種別名
            R患者情報(15) = レ保種略称                                                              '保種略称マスタ
            R患者情報(16) = 法定FLG                                                                 '法定FLG
            R患者情報(17) = FutanWari                                                               '負担割合
            R患者情報(18) = ZokuCD                                                                  '続柄コード
            R患者情報(19) = ZokuCD2                                                                 '新世代者コード
            ' The visit reason text and the three reason flags are filled only when visits are on;
            ' otherwise the type and flags are 0 and the reason is empty.
            R患者情報(20) = IIf(.Opt_往療あり.Checked = True, .往療理由.Text.Trim, "")              '往療理由
            If .Opt_往療あり.Checked = True Then
                R患者情報("往療種別") = 1

                R患者情報("往療理由ｺｰﾄﾞ１") = IIf(.Chk_往療理由1.Checked = True, 1, 0)
                R患者情報("往療理由ｺｰﾄﾞ２") = IIf(.Chk_往療理由2.Checked = True, 1, 0)
                R患者情報("往療理由ｺｰﾄﾞ３") = IIf(.Chk_往療理由3.Checked = True, 1, 0)
            Else
                R患者情報("往療種別") = 0
                R患者情報("往療理由ｺｰﾄﾞ１") = 0
                R患者情報("往療理由ｺｰﾄﾞ２") = 0
                R患者情報("往療理由ｺｰﾄﾞ３") = 0
            End If
            R患者情報("要介護度") = ""

        End With


        With F保険証シート
            Dim 被保険者生年月日str As String = ""
            被保険者生年月日str &= String.Format("{0,2:#}", .年.Text) & "年 "
            被保険者生年月日str &= String.Format("{0,2:#}", .月.Text) & "月 "
            被保険者生年月日str &= String.Format("{0,2:#}", .日.Text) & "日生"

            Dim 資格生年月日 As String = ""

            ' The qualification date prints as the era plus padded parts when any part is typed,
            ' and as a blank template with spaces when all three are empty.
            If String.IsNullOrEmpty(.資格年.Text.Trim) = False OrElse
               String.IsNullOrEmpty(.資格月.Text.Trim) = False OrElse
               String.IsNullOrEmpty(.資格日.Text.Trim) = False Then

                資格生年月日 = .資格年号.Text & " " & String.Format("{0,2:#}", .資格年.Text) & "年 "
                資格生年月日 = 資格生年月日 & String.Format("{0,2:#}", .資格月.Text) & "月 "
                資格生年月日 = 資格生年月日 & String.Format("{0,2:#}", .資格日.Text) & "日"

            Else

                資格生年月日 = "   年   月   日"

            End If

            Dim 保険者名 As String = ""
            '保険者名
            Dim 保険者 As String = StrConv(.保険者名.Text.Trim, VbStrConv.Wide)                      '変換前テキスト（保険者名）
            If String.IsNullOrEmpty(保険者) = False Then
                If 保険者.Length > 16 Then
                    保険者名 = "( " & 保険者                                                                   '保険者名
                Else
                    保険者名 = "( " & Mid(保険者, 1, 1)
                    For x As Integer = 2 To 保険者.Length
                        保険者名 &= Space(1) & Mid(保険者, x, 1)
                    Next

                End If
                保険者名 = StrConv(保険者名 & " )", VbStrConv.Wide)                                         '変換後テキスト
            End If

            ' Welfare period start: the era comes from the gg pattern and the year from yy with
            ' leading zeros trimmed ("05" becomes "5"), both formatted with CI_jaJP, plus the
            ' month of M月度.
            gessinitai = Date.Parse(M月度)
            福祉対象期間自_年号 = gessinitai.ToString("gg", CI_jaJP) '年号
            gessinitai = Date.Parse(M月度)
            福祉対象期間自_年 = gessinitai.ToString("yy", CI_jaJP).TrimStart("0") '年
            gessinitai = Date.Parse(M月度)
            福祉対象期間自_月 = gessinitai.Month

            ' F施術証明日 picks the period's end day. 0 gives the month's last day, such as 30 for a
            ' 30-day month. 1 gives Z_施術終了日. 2 gives the month end only when 施術事由 is 1, and the
            ' end day otherwise. 3 moves the start era, year and month to the next month and sets
            ' the day to "1".
            Select Case F施術証明日
                Case 0
                    gessinitai = Date.Parse(M月度)
                    福祉対象期間至_日 = Date.DaysInMonth(gessinitai.Year, gessinitai.Month)
                Case 1
                    福祉対象期間至_日 = Z_施術終了日.ToString
                Case 2
                    If 施術事由 = 1 Then
                        gessinitai = Date.Parse(M月度)
                        福祉対象期間至_日 = Date.DaysInMonth(gessinitai.Year, gessinitai.Month)
                    Else
                        福祉対象期間至_日 = Z_施術終了日.ToString
                    End If
                Case 3
                    gessinitai = DateAdd(DateInterval.Month, 1, Date.Parse(M月度))
                    福祉対象期間自_年号 = gessinitai.ToString("gg", CI_jaJP) '年号
                    gessinitai = DateAdd(DateInterval.Month, 1, Date.Parse(M月度))
                    福祉対象期間自_年 = gessinitai.ToString("yy", CI_jaJP).TrimStart("0") '年
                    gessinitai = DateAdd(DateInterval.Month, 1, Date.Parse(M月度))
                    福祉対象期間自_月 = gessinitai.Month
                    福祉対象期間至_日 = "1"

            End Select

            ' The end era, year and month are recomputed from M月度 whatever was chosen above. F申請日
            ' then picks the submission day with the same rules 0 to 2, and its case 3 moves these
            ' end fields to the next month with day "1".
            gessinitai = Date.Parse(M月度)
            福祉対象期間至_年号 = gessinitai.ToString("gg", CI_jaJP) '年号
            gessinitai = Date.Parse(M月度)
            福祉対象期間至_年 = gessinitai.ToString("yy", CI_jaJP).TrimStart("0") '年
            gessinitai = Date.Parse(M月度)
            福祉対象期間至_月 = gessinitai.Month

            Select Case F申請日
                Case 0
                    gessinitai = Date.Parse(M月度)
                    提出日 = Date.DaysInMonth(gessinitai.Year, gessinitai.Month)
                Case 1
                    提出日 = Z_施術終了日.ToString
                Case 2
                    If 施術事由 = 1 Then
                        gessinitai = Date.Parse(M月度)
                        提出日 = Date.DaysInMonth(gessinitai.Year, gessinitai.Month)
                    Else
                        提出日 = Z_施術終了日.ToString
                    End If
                Case 3
                    gessinitai = DateAdd(DateInterval.Month, 1, Date.Parse(M月度))
                    福祉対象期間至_年号 = gessinitai.ToString("gg", CI_jaJP) '年号
                    gessinitai = DateAdd(DateInterval.Month, 1, Date.Parse(M月度))
                    福祉対象期間至_年 = gessinitai.ToString("yy", CI_jaJP).TrimStart("0") '年
                    gessinitai = DateAdd(DateInterval.Month, 1, Date.Parse(M月度))
                    福祉対象期間至_月 = gessinitai.Month
                    提出日 = "1"
            End Select

            ' The delegation date is filled only when the agent mode is not 2, using F委任日 with the
            ' same four rules; in mode 2 all four parts stay empty.
            If レ委任代理人 <> 2 Then
                gessinitai = Date.Parse(M月度)
                委任年号 = gessinitai.ToString("gg", CI_jaJP) '委任年号
                gessinitai = Date.Parse(M月度)
                委任年 = gessinitai.ToString("yy", CI_jaJP).TrimStart("0") '委任年
                gessinitai = Date.Parse(M月度)
                委任月 = gessinitai.Month

                Select Case F委任日
                    Case 0
                        gessinitai = Date.Parse(M月度)
                        委任日 = Date.DaysInMonth(gessinitai.Year, gessinitai.Month)
                    Case 1
                        委任日 = Z_施術終了日.ToString
                    Case 2
                        If 施術事由 = 1 Then
                            gessinitai = Date.Parse(M月度)
                            委任日 = Date.DaysInMonth(gessinitai.Year, gessinitai.Month)
                        Else
                            委任日 = Z_施術終了日.ToString
                        End If
                    Case 3
                        gessinitai = DateAdd(DateInterval.Month, 1, Date.Parse(M月度))
                        委任年号 = gessinitai.ToString("gg", CI_jaJP) '年号
                        gessinitai = DateAdd(DateInterval.Month, 1, Date.Parse(M月度))
                        委任年 = gessinitai.ToString("yy", CI_jaJP).TrimStart("0") '年
                        gessinitai = DateAdd(DateInterval.Month, 1, Date.Parse(M月度))
                        委任月 = gessinitai.Month
                        委任日 = "1"
                End Select

            End If

            'まとめ情報セット
            R患者情報(21) = .保険者番号.Text.Trim                                     '保険者番号
            R患者情報(22) = .保険者名.Text.Trim                                       '保険者名
            R患者情報(23) = 保険者名                                                  '保険者名（印字用）
            R患者情報(24) = .所在地.Text.Trim                                         '所在地
            R患者情報(25) = .記号.Text.Trim                                           '記号
            R患者情報(26) = .番号.Text.Trim                                           '番号
            R患者情報(27) = .氏名.Text.TrimEnd                                        '氏名
            R患者情報(28) = .カナ.Text.Trim                                           'カナ
            R患者情報(29) = IIf(.年号.SelectedValue = Nothing, 0, .年号.SelectedValue)       '生年月日（年号）
            R患者情報(30) = IIf(.年号.Text = Nothing, "", .年号.Text)                    '生年月日（年号名）
            R患者情報(31) = 被保険者生年月日str                                       '生年月日文字列
            R患者情報(32) = IIf(.Opt_男性.Checked = True, 0, 1)                       '男女FLG
            R患者情報(33) = .郵便番号.Text.Trim                                       '郵便番号
            R患者情報(34) = .住所.Text.Trim                                           '住所
            R患者情報(35) = .住所カナ.Text.Trim
            R患者情報(36) = .電話番号.Text.Trim                                       '電話番号
            R患者情報(37) = .事業所名称.Text.Trim                                     '事業所名称
            R患者情報(38) = .事業所所在地.Text.Trim                                   '事業所所在地
            R患者情報(39) = 資格生年月日
            R患者情報(40) = 患者シート.まる福.SelectedValue                     'まる福種別
            R患者情報(41) = マル略称                                             'まる福略称
            R患者情報(42) = IIf(患者シート.Opt_自己負担1割.Checked = True, 1,
                                IIf(患者シート.Opt_自己負担額.Checked = True, 2, 0))
            R患者情報(43) = 0
            R患者情報(44) = Z_まる福償還払FLG
            ' The welfare number, city and recipient number print only when the まる福 value is
            ' positive.
            R患者情報(45) = IIf(患者シート.まる福.SelectedValue <= 0, "", .福祉番号.Text.Trim)   '福祉番号
            R患者情報(46) = IIf(患者シート.まる福.SelectedValue <= 0, "", .市町村名.Text.Trim)     '福祉市町村名
            R患者情報(47) = IIf(患者シート.まる福.SelectedValue <= 0, "", .受給者番号.Text.Trim) '受給者証番号

            R患者情報(48) = 福祉対象期間自_年号
            R患者情報(49) = 福祉対象期間自_年
            R患者情報(50) = 福祉対象期間自_月
            ' A day of "0", such as one taken from a zero Z_施術終了日, prints as blank; the submission
            ' and delegation days below follow the same rule.
            R患者情報(51) = IIf(福祉対象期間至_日 = "0", "", 福祉対象期間至_日)
            R患者情報(52) = 福祉対象期間至_年号
            R患者情報(53) = 福祉対象期間至_年
            R患者情報(54) = 福祉対象期間至_月
            R患者情報(55) = IIf(提出日 = "0", "", 提出日)

            R患者情報(56) = 委任年号
            R患者情報(57) = 委任年
            R患者情報(58) = 委任月
            R患者情報(59) = IIf(委任日 = "0", "", 委任日)

            R患者情報(60) = 振込依頼先郵便番号
            R患者情報(61) = 振込依頼先連絡先
            R患者情報(62) = 振込依頼人
            R患者情報(63) = 振込依頼人連絡先
            R患者情報(64) = 振込依頼先住所
            R患者情報(65) = 振込依頼先名
            R患者情報(66) = .患者_郵便番号.Text '患者郵便番号
            R患者情報(67) = .患者_住所.Text '患者住所
            R患者情報(68) = .患者_電話番号.Text '患者電話番号
        End With

        '委任人
        R患者情報(69) = 委任人名
        R患者情報(70) = 委任人郵便番号
        R患者情報(71) = 委任人住所

        '施術所
        R患者情報(72) = 施術所名
        R患者情報(73) = M施術所名
        R患者情報(74) = M施術者名
        R患者情報(75) = M登録記号番号
        R患者情報(76) = 施術者登録番号
        R患者情報(77) = M施術所郵便番号
        R患者情報(78) = M施術所住所
        R患者情報(79) = M施術所電話番号
        R患者情報(80) = M施術所FAX番号
        R患者情報(81) = M保健所登録区分

        R患者情報(82) = 振込依頼先預金種別
        R患者情報(83) = 振込依頼先金融機関名
        R患者情報(84) = 振込依頼先種別
        R患者情報(85) = 振込依頼先支店名
        R患者情報(86) = 振込依頼先支店種別
        R患者情報(87) = 振込依頼先口座番号
        R患者情報(88) = 振込依頼先口座名義
        R患者情報(89) = 振込依頼先口座名義金額_カナ
        R患者情報(90) = マル預金種別
        R患者情報(91) = マル金融機関名
        R患者情報(92) = マル金融機関種別
        R患者情報(93) = マル支店名
        R患者情報(94) = マル支店種別
        R患者情報(95) = マル口座番号
        R患者情報(96) = マル口座名義
        R患者情報(97) = マル口座名義金額_カナ

        R患者情報(98) = 患者名 '償還払申請者名
        ' The delegation date is repeated for the applicant block only when this is not a まる福
        ' reimbursement.
        R患者情報(99) = IIf(Z_まる福償還払FLG = 0, 委任年号, "")
        R患者情報(100) = IIf(Z_まる福償還払FLG = 0, 委任年, "")
        R患者情報(101) = IIf(Z_まる福償還払FLG = 0, 委任月, "")
        R患者情報(102) = IIf(Z_まる福償還払FLG = 0, IIf(委任日 = "0", "", 委任日), "")

        R患者情報(103) = 患者郵便番号
        R患者情報(104) = 患者連絡先
        R患者情報(105) = 患者住所
        R患者情報(106) = 施術所連絡先
        R患者情報(107) = 施術所住所
        R患者情報(108) = 施術所FAX番号
        R患者情報(109) = "00"
        R患者情報(110) = 1
        R患者情報(111) = レ委任代理人
        R患者情報(112) = 委任期間の上余白
        R患者情報(113) = レ委任代理人名の上余白
        R患者情報(114) = レ委任代理人住所上の余白
        R患者情報(115) = 施術者名の上余白
        R患者情報(116) = 施術者名の左余白
        R患者情報(117) = 施術所住所の上余白
        R患者情報(123) = IIf(F施術シート.Chk_施術終了.Checked = True, 1, 0)       '施術終了FLG

        R患者情報(124) = M会社名1
        R患者情報(125) = M会社名2
        R患者情報(126) = 0

        ' The row belongs to the table only once it is added here; NewRow only gives it the
        ' table's shape.
        repDataSet.tblレセプト患者.Rows.Add(R患者情報)


        '施術明細 作成
        Dim str施術日 As String = ""
        ' Builds the practitioner lines for the remark column for practitioners 1 to 9. Each
        ' non-empty Z_従事施術日 entry loses its last character and becomes "name：days日", which goes
        ' through VBStrings.改行調整 and takes one line.
        For n As Integer = 1 To 9
            If String.IsNullOrEmpty(Z_従事施術日(n)) = False Then
                Dim 施術者名 As String = VBStrings.改行調整(M従事施術者名(n) & "：" & Z_従事施術日(n).Substring(0, Z_従事施術日(n).Length - 1) & "日")
                str施術日 &= 施術者名 & vbNewLine
            End If
        Next

        '-------------------------------------------------------------
        '　傷病シートデータセット
        '-------------------------------------------------------------
        Dim R傷病 As DataRow = repDataSet.tblレセプト傷病.NewRow

        ' Consent start year and month, consent end year and month, and the specified-period text;
        ' they are filled in the 傷病 block and combined into R傷病(42) and R傷病(43).
        Dim 施術部位strF As String = ""        '同意期間（自）年月
        Dim 施術部位strB As String = ""        '同意期間（至）年月
        Dim 施術部位StrG As String = ""        '同意期間の指定

        With F傷病シート

            '傷病名
            Dim 傷病名str As String = ""
            傷病名str = .傷病名.Text.Trim
            ' Joins the main and other disease names with "、": A plus B gives "A、B", and an empty
            ' main name gives just B.
            If String.IsNullOrEmpty(.傷病名その他.Text.Trim) = False Then
                If String.IsNullOrEmpty(傷病名str) = False Then
                    傷病名str &= "、"
                End If
                傷病名str &= .傷病名その他.Text.Trim
            End If

            Dim 傷病名str2 As String = ""
            傷病名str2 = 傷病名str

            Dim GyomuJouGai As Integer = 0
            If .業務上外.SelectedIndex = 0 Then
                GyomuJouGai = 1
            ElseIf .業務上外.SelectedIndex = 1 Then
                GyomuJouGai = 2
            ElseIf .業務上外.SelectedIndex = 2 Then
                GyomuJouGai = 3
            End If

            Dim shouhyou As String = ""
            ' First-treatment text is the era followed by padded parts; year 5, month 4 and day 12
            ' give the era followed by " 5年 4月12日".
            shouhyou = .初療年号.Text & String.Format("{0,2:#}", .初療年.Text) & "年"
            shouhyou &= String.Format("{0,2:#}", .初療月.Text) & "月"
            shouhyou &= String.Format("{0,2:#}", .初療日.Text) & "日"

            Dim doisyoubun As Integer = 0
            If .Opt_同意書.Checked = True Then
                doisyoubun = 0
            ElseIf .Opt_診断書.Checked = True Then
                doisyoubun = 1
            ElseIf .Opt_その他.Checked = True Then
                doisyoubun = 2
            End If

            Dim Kaishibi As Date
            Dim KaishiLimitG As String = ""
            Dim KaishiLimitverG As String = ""
            ' The consent strings are built from the typed text, and TryParse with CI_jaJP only
            ' gates them: an unparseable date leaves them empty. Kaishibi is reused as the scratch
            ' result for every check below.
            If String.IsNullOrEmpty(.同意年.Text.Trim) = False OrElse
               String.IsNullOrEmpty(.同意月.Text.Trim) = False OrElse
               String.IsNullOrEmpty(.同意日.Text.Trim) = False Then
                If Date.TryParse(.同意年号.Text & .同意年.Text.Trim & "年" & .同意月.Text.Trim & "月" & .同意日.Text.Trim & "日",
                                 CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, Kaishibi) Then
                    KaishiLimitG = .同意年号.Text
                    KaishiLimitverG = String.Format("{0,2:#}", .同意年.Text) & "年"
                    KaishiLimitverG &= String.Format("{0,2:#}", .同意月.Text) & "月"
                    KaishiLimitverG &= String.Format("{0,2:#}", .同意日.Text) & "日"
                End If
            End If


            Dim shouryou As String = ""
            If String.IsNullOrEmpty(.同意自年.Text.Trim) = False OrElse
               String.IsNullOrEmpty(.同意自月.Text.Trim) = False OrElse
               String.IsNullOrEmpty(.同意自日.Text.Trim) = False Then
                If Date.TryParse(.同意自年号.Text & .同意自年.Text.Trim & "年" & .同意自月.Text.Trim & "月" & .同意自日.Text.Trim & "日",
                                CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, Kaishibi) Then
                    ' 施術部位strF is taken before the day is appended, so it holds only era, year and
                    ' month; shouryoumade below does the same for 施術部位strB.
                    shouryou = .同意自年号.Text & " "
                    shouryou &= String.Format("{0,2:#}", .同意自年.Text) & "年"
                    shouryou &= String.Format("{0,2:#}", .同意自月.Text) & "月"
                    施術部位strF = shouryou
                    shouryou &= String.Format("{0,2:#}", .同意自日.Text) & "日"
                End If
            End If

            Dim shouryoumade As String = ""
            If String.IsNullOrEmpty(.同意至年.Text.Trim) = False OrElse
                   String.IsNullOrEmpty(.同意至月.Text.Trim) = False OrElse
                   String.IsNullOrEmpty(.同意至日.Text.Trim) = False Then
                If Date.TryParse(.同意至年号.Text & .同意至年.Text.Trim & "年" & .同意至月.Text.Trim & "月" & .同意至日.Text.Trim & "日",
                                CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, Kaishibi) Then
                    shouryoumade = .同意至年号.Text & " "
                    shouryoumade &= String.Format("{0,2:#}", .同意至年.Text) & "年"
                    shouryoumade &= String.Format("{0,2:#}", .同意至月.Text) & "月"
                    施術部位strB = shouryoumade
                    shouryoumade &= String.Format("{0,2:#}", .同意至日.Text) & "日"
                End If
            End If

            ' With the period box checked, 施術部位StrG holds the start date, "～", a line break, then
            ' the end date. A missing or unparseable side is left out, but the "～" and the line
            ' break remain.
            If .Chk_同意期間指定.Checked = True Then
                If String.IsNullOrEmpty(.同意自年.Text.Trim) = False OrElse
                       String.IsNullOrEmpty(.同意自月.Text.Trim) = False OrElse
                       String.IsNullOrEmpty(.同意自日.Text.Trim) = False Then
                    If Date.TryParse(.同意自年号.Text & .同意自年.Text.Trim & "年" & .同意自月.Text.Trim & "月" & .同意自日.Text.Trim & "日",
                                    CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, Kaishibi) Then
                        施術部位StrG = String.Format("{0,2:#}", .同意自年.Text) & "年"
                        施術部位StrG &= String.Format("{0,2:#}", .同意自月.Text) & "月"
                        施術部位StrG &= String.Format("{0,2:#}", .同意自日.Text) & "日"
                    End If
                End If
                施術部位StrG &= "～" & vbNewLine

                If String.IsNullOrEmpty(.同意至年.Text.Trim) = False OrElse
                       String.IsNullOrEmpty(.同意至月.Text.Trim) = False OrElse
                       String.IsNullOrEmpty(.同意至日.Text.Trim) = False Then
                    If Date.TryParse(.同意至年号.Text & .同意至年.Text.Trim & "年" & .同意至月.Text.Trim & "月" & .同意至日.Text.Trim & "日",
                                    CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, Kaishibi) Then
                        施術部位StrG &= String.Format("{0,2:#}", .同意至年.Text) & "年"
                        施術部位StrG &= String.Format("{0,2:#}", .同意至月.Text) & "月"
                        施術部位StrG &= String.Format("{0,2:#}", .同意至日.Text) & "日"
                    End If
                End If
            End If


            'レセ摘要テキスト
            Dim Tekiyou_txt As String = ""
            Dim tekiyou_txt2 As String = ""
            ' For acupuncture, when the M月度 string sorts after the fixed cutoff string, the
            ' summary gets a はり line if any A-only day exists and a きゅう line if any B-only day
            ' exists. Because this is a string comparison, both strings must share the same
            ' yyyy/MM/dd layout.
            If M月度 > "2024/09/01" AndAlso Z_施術別 = 1 Then
                If F_鍼FLG > 0 Then Tekiyou_txt = "１術：はり" & vbNewLine
                If F_灸FLG > 0 Then Tekiyou_txt &= "１術：きゅう" & vbNewLine
            End If
            Tekiyou_txt &= Trim(.レセプト摘要.Text)
            ' Text before the first ★★ becomes the short summary, and the full summary keeps all
            ' the text with every marker removed. "AB★★CD" gives "AB" and "ABCD"; without a marker
            ' both are the same.
            If InStr(Tekiyou_txt, "★★") = 0 Then
                tekiyou_txt2 = Tekiyou_txt
            Else
                tekiyou_txt2 = Tekiyou_txt.Substring(0, InStr(Tekiyou_txt, "★★") - 1)
                Tekiyou_txt = Replace(Tekiyou_txt, "★★", "")
            End If

            R傷病(0) = 患者ID
            R傷病(1) = 傷病名str
            ' The fixed disease flags come from a substring search of the main disease name only,
            ' accepting both the 頸 and 頚 spellings. The その他 name fills columns 8 and 9 only when
            ' it is non-empty.
            R傷病(2) = IIf(.傷病名.Text.Contains("神経痛"), 1, 0)
            R傷病(3) = IIf(.傷病名.Text.Contains("リウマチ"), 1, 0)
            R傷病(4) = IIf(.傷病名.Text.Contains("頸腕症候群") OrElse .傷病名.Text.Contains("頚腕症候群"), 1, 0)
            R傷病(5) = IIf(.傷病名.Text.Contains("五十肩"), 1, 0)
            R傷病(6) = IIf(.傷病名.Text.Contains("腰痛症"), 1, 0)
            R傷病(7) = IIf(.傷病名.Text.Contains("頸椎捻挫後遺症") OrElse .傷病名.Text.Contains("頚椎捻挫後遺症"), 1, 0)
            If String.IsNullOrEmpty(.傷病名その他.Text.Trim) = False Then
                R傷病(8) = 1
                R傷病(9) = .傷病名その他.Text.Trim
            End If

            R傷病(10) = .主要症状.Text.Trim
            R傷病(11) = GyomuJouGai
            R傷病(12) = IIf(GyomuJouGai = 1, .業務上その他.Text.Trim, "")
            R傷病(13) = .発病の原因.Text.Trim
            R傷病(14) = Tekiyou_txt
            R傷病(15) = tekiyou_txt2
            R傷病(16) = str施術日
            R傷病(17) = .既往症.Text.Trim
            R傷病(18) = .症状.Text.Trim
            R傷病(19) = .経過等1.Text.Trim
            R傷病(20) = .経過等2.Text.Trim
            R傷病(21) = .施術録備考.Text.Trim
            R傷病(22) = F施術シート.経過所見.Text.Trim
            R傷病(23) = .発病年号.Text.Trim
            R傷病(24) = .発病年.Text.Trim
            R傷病(25) = .発病月.Text.Trim
            R傷病(26) = .発病日.Text.Trim
            R傷病(27) = shouhyou
            R傷病(28) = .初療年号.Text.Trim
            R傷病(29) = .初療年.Text.Trim
            R傷病(30) = .初療月.Text.Trim
            R傷病(31) = .初療日.Text.Trim
            R傷病(32) = 施術事由
            R傷病(33) = doisyoubun
            R傷病(34) = .同意医師名.Text.TrimEnd
            R傷病(35) = .同意フリガナ.Text.Trim
            R傷病(36) = .同意病院名.Text.Trim
            R傷病(37) = .同意住所.Text.Trim
            R傷病(38) = KaishiLimitG
            R傷病(39) = KaishiLimitverG
            R傷病(40) = shouryou
            R傷病(41) = shouryoumade

            R傷病(42) = 施術部位strF & " ～ " & 施術部位strB
            R傷病(43) = 施術部位StrG
            R傷病(44) = 傷病名str2
        End With


        With F報告書シート
            R傷病(45) = IIf(.chk_交付.Checked = True, 1, 0)
            ' The previous issue era prints only when a previous issue year is given.
            R傷病(46) = IIf(String.IsNullOrEmpty(.前回交付年.Text) = False, .前回交付年号.Text, "")
            R傷病(47) = .前回交付年.Text
            R傷病(48) = .前回交付月.Text
        End With

        repDataSet.tblレセプト傷病.Rows.Add(R傷病)


        '-------------------------------------------------------------
        '　施術シートデータセット
        '-------------------------------------------------------------

        Dim R施術 As DataRow = repDataSet.tblレセプト施術.NewRow


        Dim Sejutsu1 As String = ""
        ' Start day by F施術開始日: 0 gives "1", 1 gives Z_施術開始日, and 2 gives the first-treatment day
        ' when it fell in the month and "1" otherwise. Any other setting leaves it empty.
        Select Case F施術開始日
            Case 0
                Sejutsu1 = "1"
            Case 1
                Sejutsu1 = Z_施術開始日.ToString
            Case 2
                If Z_初療日 = 0 Then
                    Sejutsu1 = "1"
                Else
                    Sejutsu1 = Z_初療日
                End If
        End Select

        Dim Sejutsu2 As String = ""
        ' End day by F施術終了日, using the same month-end rules as the welfare period; other settings
        ' leave it empty.
        Select Case F施術終了日
            Case 0
                gessinitai = Date.Parse(M月度)
                Sejutsu2 = Date.DaysInMonth(gessinitai.Year, gessinitai.Month)
            Case 1
                Sejutsu2 = Z_施術終了日.ToString
            Case 2
                If 施術事由 = 1 Then
                    gessinitai = Date.Parse(M月度)
                    Sejutsu2 = Date.DaysInMonth(gessinitai.Year, gessinitai.Month)
                Else
                    Sejutsu2 = Z_施術終了日.ToString
                End If
        End Select

        Dim KeizokuFLG As Integer = 0
        ' The submission count goes through TryParse here, so blank text gives 0 instead of
        ' throwing as it does in データ保存.
        Integer.TryParse(F施術シート.提出回数.Text, KeizokuFLG)

        R施術(0) = 患者ID
        ' The era, year, month and the start and end days are blanked when Z_施術日数 is 0, so a month
        ' without treatment days prints no period.
        R施術(1) = IIf(Z_施術日数 = 0, "", Date.Parse(M月度).ToString("gg", CI_jaJP))
        R施術(2) = IIf(Z_施術日数 = 0, "", Date.Parse(M月度).ToString("yy", CI_jaJP).TrimStart("0"))
        R施術(3) = IIf(Z_施術日数 = 0, "", Date.Parse(M月度).Month)
        R施術(4) = IIf(Z_施術日数 = 0, "", Sejutsu1)
        R施術(5) = IIf(Z_施術日数 = 0, "", Sejutsu2)
        ' 1 when the first treatment fell in the billing month, according to Z_初療日.
        R施術(6) = IIf(Z_初療日 = 0, 0, 1)
        R施術(7) = KeizokuFLG
        R施術(8) = Z_施術日数
        R施術(9) = Z_施術報告書交付料
        R施術(10) = Z_施術総金額
        R施術(11) = Z_一部負担金
        R施術(12) = Z_まる福負担金
        R施術(13) = Z_自己負担金
        R施術(14) = Z_償還払FLG
        R施術(15) = F_マッサージFLG
        R施術(16) = F_変形徒手FLG
        R施術(17) = F_温罨法FLG
        R施術(18) = Z_鍼灸
        R施術(19) = F_鍼FLG
        R施術(20) = F_灸FLG
        R施術(21) = F_電療FLG
        R施術(22) = F_電気鍼FLG
        R施術(23) = F_電気温灸器FLG
        R施術(24) = F_電気光線器具FLG
        R施術(25) = IIf(患者シート.Opt_往療あり.Checked = True, 1, 0)
        ' The clinic distance again, with blank read as 0 and other non-numeric text throwing.
        R施術(26) = Double.Parse(IIf(String.IsNullOrEmpty(患者シート.施術所_距離.Text.Trim), 0, 患者シート.施術所_距離.Text))

        repDataSet.tblレセプト施術.Rows.Add(R施術)


        '-------------------------------------------------------------
        '　人体図データセット
        '-------------------------------------------------------------

        Dim R人体図 As DataRow = repDataSet.tblレセプト人体図.NewRow

        With 患者シート

            ' The automatic region text lists regions separated by "、" and drops the last
            ' separator: trunk and left lower give "施術部位：躰幹、左下肢", and nothing checked leaves it
            ' empty.
            Dim SejutsuBui As String = ""
            '施術部位（自動）
            If .Chk_前体幹.Checked = True OrElse
               .Chk_後首.Checked = True OrElse
               .Chk_後体幹.Checked = True OrElse
               .Chk_後腰.Checked = True Then SejutsuBui = "躰幹、"
            If .Chk_前右腕.Checked = True OrElse
               .Chk_後右肩.Checked = True OrElse
               .Chk_後右腕.Checked = True Then SejutsuBui &= "右上肢、"
            If .Chk_前左腕.Checked = True OrElse
               .Chk_後左肩.Checked = True OrElse
               .Chk_後左腕.Checked = True Then SejutsuBui &= "左上肢、"
            If .Chk_前右足.Checked = True Or .Chk_後右足.Checked = True Then SejutsuBui &= "右下肢、"
            If .Chk_前左足.Checked = True Or .Chk_後左足.Checked = True Then SejutsuBui &= "左下肢、"

            If String.IsNullOrEmpty(SejutsuBui) = False Then
                SejutsuBui = "施術部位：" & Mid(SejutsuBui, 1, SejutsuBui.Length - 1)
            End If

            '施術部位（手動）設定
            Dim SejutsuBui2 As String = ""
            '部位数2
            If .マッサージ部位数2.SelectedIndex > 0 Then

                ' Second-set parts are listed one per line in a fixed order, headed by "(部位2)" and
                ' a line break, and only when the second count is chosen.
                If .Chk_前体幹2.Checked Then SejutsuBui2 = "前体幹" & vbNewLine
                If .Chk_後首2.Checked Then SejutsuBui2 = SejutsuBui2 & "後首" & vbNewLine
                If .Chk_後体幹2.Checked Then SejutsuBui2 = SejutsuBui2 & "後体幹" & vbNewLine
                If .Chk_後腰2.Checked Then SejutsuBui2 = SejutsuBui2 & "後腰" & vbNewLine

                If .Chk_前右腕2.Checked Then SejutsuBui2 = SejutsuBui2 & "前右腕" & vbNewLine
                If .Chk_後右肩2.Checked Then SejutsuBui2 = SejutsuBui2 & "後右肩" & vbNewLine
                If .Chk_後右腕2.Checked Then SejutsuBui2 = SejutsuBui2 & "後右腕" & vbNewLine

                If .Chk_前左腕2.Checked Then SejutsuBui2 = SejutsuBui2 & "前左腕" & vbNewLine
                If .Chk_後左肩2.Checked Then SejutsuBui2 = SejutsuBui2 & "後左肩" & vbNewLine
                If .Chk_後左腕2.Checked Then SejutsuBui2 = SejutsuBui2 & "後左腕" & vbNewLine

                If .Chk_前右足2.Checked Then SejutsuBui2 = SejutsuBui2 & "前右足" & vbNewLine
                If .Chk_後右足2.Checked Then SejutsuBui2 = SejutsuBui2 & "後右足" & vbNewLine

                If .Chk_前左足2.Checked Then SejutsuBui2 = SejutsuBui2 & "前左足" & vbNewLine
                If .Chk_後左足2.Checked Then SejutsuBui2 = SejutsuBui2 & "後左足" & vbNewLine

                If String.IsNullOrEmpty(SejutsuBui2) = False Then
                    SejutsuBui2 = "(部位2)" & vbNewLine & SejutsuBui2
                End If

            End If

            R人体図(0) = 患者ID
            R人体図(1) = IIf(.Chk_前右腕.Checked = True, 1, 0)
            R人体図(2) = IIf(.Chk_前右足.Checked = True, 1, 0)
            R人体図(3) = IIf(.Chk_前体幹.Checked = True, 1, 0)
            R人体図(4) = IIf(.Chk_前左腕.Checked = True, 1, 0)
            R人体図(5) = IIf(.Chk_前左足.Checked = True, 1, 0)
            R人体図(6) = IIf(.Chk_後右肩.Checked = True, 1, 0)
            R人体図(7) = IIf(.Chk_後右腕.Checked = True, 1, 0)
            R人体図(8) = IIf(.Chk_後右足.Checked = True, 1, 0)
            R人体図(9) = IIf(.Chk_後首.Checked = True, 1, 0)
            R人体図(10) = IIf(.Chk_後体幹.Checked = True, 1, 0)
            R人体図(11) = IIf(.Chk_後腰.Checked = True, 1, 0)
            R人体図(12) = IIf(.Chk_後左肩.Checked = True, 1, 0)
            R人体図(13) = IIf(.Chk_後左腕.Checked = True, 1, 0)
            R人体図(14) = IIf(.Chk_後左足.Checked = True, 1, 0)

            R人体図(15) = SejutsuBui

            ' The second-set flags print as 0 whenever no second count is chosen, even if the
            ' boxes are still checked.
            R人体図(16) = IIf(.マッサージ部位数2.SelectedIndex > 0,
                              IIf(.Chk_前右腕2.Checked = True, 1, 0), 0)
            R人体図(17) = IIf(.マッサージ部位数2.SelectedIndex > 0,
                              IIf(.Chk_前右足2.Checked = True, 1, 0), 0)
            R人体図(18) = IIf(.マッサージ部位数2.SelectedIndex > 0,
                              IIf(.Chk_前体幹2.Checked = True, 1, 0), 0)
            R人体図(19) = IIf(.マッサージ部位数2.SelectedIndex > 0,
                              IIf(.Chk_前左腕2.Checked = True, 1, 0), 0)
            R人体図(20) = IIf(.マッサージ部位数2.SelectedIndex > 0,
                              IIf(.Chk_前左足2.Checked = True, 1, 0), 0)
            R人体図(21) = IIf(.マッサージ部位数2.SelectedIndex > 0,
                              IIf(.Chk_後右肩2.Checked = True, 1, 0), 0)
            R人体図(22) = IIf(.マッサージ部位数2.SelectedIndex > 0,
                              IIf(.Chk_後右腕2.Checked = True, 1, 0), 0)
            R人体図(23) = IIf(.マッサージ部位数2.SelectedIndex > 0,
                              IIf(.Chk_後右足2.Checked = True, 1, 0), 0)
            R人体図(24) = IIf(.マッサージ部位数2.SelectedIndex > 0,
                              IIf(.Chk_後首2.Checked = True, 1, 0), 0)
            R人体図(25) = IIf(.マッサージ部位数2.SelectedIndex > 0,
                              IIf(.Chk_後体幹2.Checked = True, 1, 0), 0)
            R人体図(26) = IIf(.マッサージ部位数2.SelectedIndex > 0,
                              IIf(.Chk_後腰2.Checked = True, 1, 0), 0)
            R人体図(27) = IIf(.マッサージ部位数2.SelectedIndex > 0,
                              IIf(.Chk_後左肩2.Checked = True, 1, 0), 0)
            R人体図(28) = IIf(.マッサージ部位数2.SelectedIndex > 0,
                              IIf(.Chk_後左腕2.Checked = True, 1, 0), 0)
            R人体図(29) = IIf(.マッサージ部位数2.SelectedIndex > 0,
                              IIf(.Chk_後左足2.Checked = True, 1, 0), 0)

            R人体図(30) = SejutsuBui2

            R人体図(31) = IIf(.Chk_右上肢.Checked = True, 1, 0)
            R人体図(32) = IIf(.Chk_左上肢.Checked = True, 1, 0)
            R人体図(33) = IIf(.Chk_右下肢.Checked = True, 1, 0)
            R人体図(34) = IIf(.Chk_左下肢.Checked = True, 1, 0)

        End With

        repDataSet.tblレセプト人体図.Rows.Add(R人体図)


        '-------------------------------------------------------------
        '　施術報告書データセット
        '-------------------------------------------------------------

        Dim R施術報告書 As DataRow = repDataSet.tbl施術報告書.NewRow

        'まとめ情報セット

        With 患者シート
            Dim 生年月日str As String = ""
            生年月日str &= String.Format("{0,2:#}", .年.Text) & "年 "
            生年月日str &= String.Format("{0,2:#}", .月.Text) & "月 "
            生年月日str &= String.Format("{0,2:#}", .日.Text) & "日生"


            R施術報告書(0) = 患者ID
            R施術報告書(1) = .患者名.Text.TrimEnd
            R施術報告書(2) = .カナ.Text.Trim
            R施術報告書(3) = IIf(.年号.SelectedValue = Nothing, 0, .年号.SelectedValue)
            R施術報告書(4) = 生年月日str

        End With

        ' The report address is the insured person's address from the insurance-card sheet.
        R施術報告書(5) = F保険証シート.住所.Text.Trim
        R施術報告書(6) = F傷病シート.同意医師名.Text.Trim
        R施術報告書(7) = F傷病シート.同意病院名.Text.Trim

        With F報告書シート


            ' The report body joins labelled sections: the disease-name block followed by two line
            ' breaks, then the content block. An empty part is left out, and if both are empty the
            ' result is an empty string.
            Dim S施術報告内容 As String = ""
            If String.IsNullOrEmpty(.施術報告傷病名.Text.Trim) = False Then
                S施術報告内容 = "＜傷病名＞ " & .施術報告傷病名.Text.Trim & vbNewLine & vbNewLine
            End If
            If String.IsNullOrEmpty(.施術報告内容.Text.Trim) = False Then
                S施術報告内容 = S施術報告内容 & "＜施術の内容＞ " & vbNewLine & .施術報告内容.Text.Trim & vbNewLine & vbNewLine
            End If

            R施術報告書(8) = S施術報告内容
            R施術報告書(9) = .施術報告平均.Text
            R施術報告書(10) = .施術報告経過.Text.Trim
            R施術報告書(11) = .施術報告特記.Text.Trim
            R施術報告書(12) = .交付年号.Text
            R施術報告書(13) = .交付年.Text
            R施術報告書(14) = .交付月.Text
            R施術報告書(15) = .交付日.Text
        End With

        ' The acupuncture institution code is used here whatever Z_施術別 holds; the re-consent
        ' request below does the same.
        R施術報告書(16) = M機関CD_鍼
        R施術報告書(17) = M施術所名
        R施術報告書(18) = M施術者名
        R施術報告書(19) = M施術者会員番号
        R施術報告書(20) = M施術所郵便番号
        R施術報告書(21) = M施術所住所
        R施術報告書(22) = M施術所電話番号
        R施術報告書(23) = M施術所FAX番号

        repDataSet.tbl施術報告書.Rows.Add(R施術報告書)

        '-------------------------------------------------------------
        '　再同意依頼書データセット
        '-------------------------------------------------------------

        Dim R再同意依頼 As DataRow = repDataSet.tbl再同意依頼書.NewRow

        With 患者シート
            R再同意依頼(0) = 患者ID
            R再同意依頼(1) = .患者名.Text.TrimEnd
            ' Treatment kind coded as in データ保存: massage 0, acupuncture 1, anything else 2.
            R再同意依頼(2) = IIf(.Opt_マッサージ.Checked = True, 0, IIf(.Opt_鍼灸.Checked = True, 1, 2)) 'マッサージFLG
        End With

        With F傷病シート
            R再同意依頼(3) = .同意医師名.Text.Trim
            R再同意依頼(4) = .同意病院名.Text.Trim

            '同意期間
            Dim 同意日 As Date
            ' The consent start text comes from the consent date fields (同意年 and so on), not from
            ' the 同意自 fields.
            Dim 同意期間自 As String = ""
            If String.IsNullOrEmpty(.同意年.Text.Trim) = False OrElse
               String.IsNullOrEmpty(.同意月.Text.Trim) = False OrElse
               String.IsNullOrEmpty(.同意日.Text.Trim) = False Then
                If Date.TryParse(.同意年号.Text & .同意年.Text.Trim & "年" & .同意月.Text.Trim & "月" & .同意日.Text.Trim & "日",
                               CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, 同意日) Then
                    同意期間自 = .同意年号.Text
                    同意期間自 &= String.Format("{0,2:#}", .同意年.Text) & "年"
                    同意期間自 &= String.Format("{0,2:#}", .同意月.Text) & "月"
                    同意期間自 &= String.Format("{0,2:#}", .同意日.Text) & "日"
                End If
            End If

            Dim 同意期間至 As String = ""
            If String.IsNullOrEmpty(.同意至年.Text.Trim) = False OrElse
               String.IsNullOrEmpty(.同意至月.Text.Trim) = False OrElse
               String.IsNullOrEmpty(.同意至日.Text.Trim) = False Then
                If Date.TryParse(.同意至年号.Text & .同意至年.Text.Trim & "年" & .同意至月.Text.Trim & "月" & .同意至日.Text.Trim & "日",
                               CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, 同意日) Then

                    ' When the end day equals the month's length, it prints as month end: end
                    ' month 4 with day 30 gives " 4月の末日". Otherwise it prints the month and day.
                    ' The text box is compared with the integer through implicit conversion.
                    If Date.DaysInMonth(同意日.Year, 同意日.Month) = .同意至日.Text Then

                        同意期間至 = String.Format("{0,2:#}", .同意至月.Text) & "月の末日"

                    Else

                        同意期間至 = String.Format("{0,2:#}", .同意至月.Text) & "月 "
                        同意期間至 &= String.Format("{0,2:#}", .同意至日.Text) & "日"

                    End If

                End If
            End If

            R再同意依頼(5) = 同意期間自
            R再同意依頼(6) = 同意期間至


        End With


        With F報告書シート
            R再同意依頼(7) = .再同意年号.Text
            R再同意依頼(8) = .再同意年.Text
            R再同意依頼(9) = .再同意月.Text
            R再同意依頼(10) = .再同意日.Text
            R再同意依頼(11) = .再同意補足.Text.Trim
            R再同意依頼(12) = .高診年号.Text
            R再同意依頼(13) = .高診年.Text
            R再同意依頼(14) = .高診月.Text
            R再同意依頼(15) = .高診日.Text
            R再同意依頼(16) = .高診症状.Text.Trim
        End With


        R再同意依頼(17) = M機関CD_鍼
        R再同意依頼(18) = M施術所名
        R再同意依頼(19) = M施術者名
        R再同意依頼(20) = M施術者会員番号
        R再同意依頼(21) = M施術所郵便番号
        R再同意依頼(22) = M施術所住所
        R再同意依頼(23) = M施術所電話番号
        R再同意依頼(24) = M施術所FAX番号



        repDataSet.tbl再同意依頼書.Rows.Add(R再同意依頼)


    End Sub


End Module
