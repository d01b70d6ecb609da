''' <summary>
''' Builds a monthly claim summary table and, from it, per-insurer summary rows. データ集計 reads the
''' month and settings from M_管理 and loads one row per claim from Q_集計表 into syuDataSet.tbl集計表. It
''' then revisits each row of that month, loads the patient's travel and daily treatment sheets,
''' runs 施術明細集計, and either writes the resulting amounts back or deletes the row. 総括表集計 computes the
''' handling fee and pads the table to a multiple of 30 rows, and the three 総括票 functions group the
''' table by billing insurer into tbl集計表_支給申請書. State passes through module fields and shared
''' globals (z月度, 請求先保険者番号, the Z_ and F_ values), so everything after データ集計 relies on the table it
''' filled.
''' </summary>
Module Module_集計表共有

    ''' <summary>
    ''' Shared dataset filled by データ集計 and read or trimmed by every other routine here. It is never
    ''' cleared in this module, so rows from earlier runs stay until a caller clears it.
    ''' </summary>
    Public syuDataSet As New DataSet_集計表

    ''' <summary>
    ''' Month read from M_管理 at the start of データ集計, kept as text and parsed with Date.Parse wherever
    ''' it is used.
    ''' </summary>
    Public z月度 As String = ""
    ''' <summary>
    ''' Fee in whole tens, set only by 総括表集計.
    ''' </summary>
    Public z手数料額 As Integer = 0


    ''' <summary>
    ''' Insurer numbers (indices 0–499) whose rows are flagged 総括票FLG=1. The scan in データ集計 stops at
    ''' the first empty entry, so entries must be packed from index 0.
    ''' </summary>
    Public Kp_保険者番号(499) As String

    ''' <summary>
    ''' Scratch billing number and name, rewritten for every claim row and possibly overwritten by
    ''' 後高県コード変換 before being stored in the row.
    ''' </summary>
    Public 請求先保険者番号 As String
    Public 請求先保険者名 As String

    ''' <summary>
    ''' 返戻Chk selects which claims are loaded: 1 loads M月度 rows regardless of 返戻FLG, 2 loads every
    ''' row of the institution, and any other value applies the returned-claim rules below. Phase
    ''' one only copies and derives columns. Phase two needs those rows in place before it can fetch
    ''' per-patient sheets and compute the amounts.
    ''' </summary>
    Public Sub データ集計(返戻Chk As Integer)

        Dim r As DataRow
        Dim 負担割合A As Integer
        Dim 一部負担 As Integer
        Dim 続柄 As String
        Dim p As Integer
        Dim w鍼灸 As Integer
        Dim w電療B As Integer
        Dim w電気針 As Integer
        Dim w保険番号 As Integer
        Dim w県番号2 As String
        Dim w保険FLG As Integer
        Dim チェックFLG As Integer
        Dim w後高県コード As String

        ' Only the first row of M_管理 is read. If the table is empty, z月度 stays at its previous
        ' value and the Date.Parse calls below depend on it holding a date.
        Cmd.CommandText = "SELECT 月度,往療基準距離,施術報告書交付料 FROM [M_管理]"
        Rdr = Cmd.ExecuteReader
        If Rdr.HasRows Then
            Rdr.Read()
            z月度 = Rdr("月度").ToString
            Z_往療基準距離 = Rdr("往療基準距離")
            T_施術報告書交付料 = Rdr("施術報告書交付料")
        End If
        Rdr.Close()

        集計表.ToolStripStatusLabel.Text = Date.Parse(z月度).ToString("yy", CI_jaJP) & "年" & Date.Parse(z月度).Month & "月度" & " 集計中..."
        Application.DoEvents()

        Dim w As String = ""
        ' The #...# delimiters mark date literals in this SQL dialect, so M月度 must be text the
        ' database can read as a date.
        If 返戻Chk = 1 Then
            w = "WHERE (機関ID=" & M機関ID & ") AND (集計月度=#" & M月度 & "#) "
        ElseIf 返戻Chk = 2 Then
            w = "WHERE (機関ID=" & M機関ID & ") "
        Else
            ' The two months are compared only down to the day. When the master month is the month
            ' being totalled, returned claims (返戻FLG<>0) from any month are included as well;
            ' otherwise only unreturned claims of M月度 are loaded.
            If Date.Parse(z月度).ToString("yyyyMMdd") = Date.Parse(M月度).ToString("yyyyMMdd") Then
                w = "WHERE ((機関ID=" & M機関ID & ") AND (返戻FLG=0) AND (集計月度=#" & M月度 & "#)) OR ((機関ID=" & M機関ID & ") AND (返戻FLG<>0)) "
            Else
                w = "WHERE (機関ID=" & M機関ID & ") AND (返戻FLG=0 AND 集計月度=#" & M月度 & "#) "
            End If
        End If

        Cmd.CommandText = "SELECT * FROM [Q_集計表] " & w

        ' Rdr and Cmd are shared objects. Each reader must be closed before the next
        ' ExecuteReader, which is why every loop below closes Rdr before the next query.
        Rdr = Cmd.ExecuteReader
        While Rdr.Read
            負担割合A = 0
            ' Maps the stored ratio code to the value saved as 負担割合A: 0→1, 1 or 2→3, 3 or 4→2,
            ' 9→0, and any other code →0.
            Select Case Rdr("負担割合")
                Case 0
                    負担割合A = 1
                Case 1
                    負担割合A = 3
                Case 2
                    負担割合A = 3
                Case 3
                    負担割合A = 2
                Case 4
                    負担割合A = 2
                Case 9
                    負担割合A = 0
            End Select

            一部負担 = 0
            ' Precedence matters: 負担割合=3 gives 3 even when 法定FLG=3. Otherwise 法定FLG=3 gives 2
            ' before ratio codes 0, 1 and 4 give 1, and everything else stays 0.
            If Rdr("負担割合") = 3 Then
                一部負担 = 3
            ElseIf Rdr("法定FLG") = 3 Then
                一部負担 = 2
            ElseIf Rdr("負担割合") = 0 Or Rdr("負担割合") = 1 Or Rdr("負担割合") = 4 Then
                一部負担 = 1
            End If

            続柄 = ""
            If Rdr("続柄").ToString <> "本人" Then
                p = InStr(1, Rdr("患者名").ToString, "　")
                If p <> 0 Then
                    続柄 = Mid(Rdr("患者名").ToString, p + 1, 20)
                End If
            End If

            ' An explicit billing target overrides the insurer; an empty 請求先番号 falls back to the
            ' insurer's own number and name.
            If Rdr("請求先番号").ToString <> "" Then
                請求先保険者番号 = Rdr("請求先番号").ToString
                請求先保険者名 = Rdr("請求先名").ToString
            Else
                請求先保険者番号 = Rdr("保険者番号").ToString
                請求先保険者名 = Rdr("保険者名").ToString
            End If

            ' Pads the code to three digits so each position can be split out. For example, 12
            ' becomes "012", giving 鍼灸=0, 電療B=1, 電気針=2. A value over 999 gives more than three
            ' digits, and only the first three are used.
            Dim WK = String.Format("{0:D3}", Int32.Parse(Rdr("鍼灸電療")))

            ' Mid returns strings here; assigning them to Integer variables relies on implicit
            ' conversion of each single digit.
            w鍼灸 = Mid(WK, 1, 1)
            w電療B = Mid(WK, 2, 1)
            w電気針 = Mid(WK, 3, 1)

            ' A non-numeric insurer number leaves w保険番号 at 0, so the padded form becomes
            ' "00000000".
            Int32.TryParse(Rdr("保険者番号").ToString, w保険番号)
            ' Takes characters 3–4 of the number zero-padded to eight digits. For example, 1234567
            ' becomes "01234567", giving "23", which later filters compare against 県番号 values.
            w県番号2 = Mid(String.Format("{0:D8}", w保険番号), 3, 2)

            ' w保険FLG is 1 only when 法定FLG=1 and the fifth digit of the padded insurer number is
            ' "3". For "01234567" the fifth digit is "4", so it stays 0.
            w保険FLG = 0
            If Rdr("法定FLG") = 1 Then
                If Mid(String.Format("{0:D8}", w保険番号), 5, 1) = "3" Then
                    w保険FLG = 1
                End If
            End If
            ' For 法定FLG=3 the billing number and name chosen just above are replaced, based on the
            ' first four characters of the unpadded insurer number.
            If Rdr("法定FLG") = 3 Then
                w後高県コード = Mid(Rdr("保険者番号").ToString, 1, 4)
                Call 後高県コード変換(w後高県コード)
            End If

            チェックFLG = 0
            ' Linear search of the fixed list; a match sets 総括票FLG=1 on the row. That flag
            ' excludes the row from the 国保 summaries and causes 総括票2その他集計 to delete it.
            For i = 0 To 499
                If Not (String.IsNullOrEmpty(Kp_保険者番号(i))) Then
                    If Kp_保険者番号(i) = 請求先保険者番号 Then
                        チェックFLG = 1
                        Exit For
                    End If
                Else
                    Exit For
                End If
            Next

            ' Columns are filled by position, so their order must match the tbl集計表 schema. Only
            ' the last two are set by name. Positions not assigned keep their column defaults.
            r = syuDataSet.tbl集計表.NewRow
            r(0) = Date.Parse(z月度)
            r(1) = Rdr("集計月度").ToString
            r(2) = Rdr("患者ID").ToString
            r(3) = Rdr("患者名").ToString
            r(4) = Rdr("ﾌﾘｶﾞﾅ").ToString
            r(5) = Rdr("施術種別").ToString
            r(6) = Rdr("保険種別ｺｰﾄﾞ")
            r(7) = Rdr("保険種別名").ToString
            r(8) = Rdr("法定FLG")
            ' 本人家族 value: 0 for 本人 or when 世帯主でない本人=1, otherwise 1.
            r(9) = IIf(Rdr("続柄").ToString = "本人", 0, IIf(Rdr("世帯主でない本人") = 1, 0, 1))
            r(10) = 負担割合A
            r(11) = w保険FLG
            r(12) = 一部負担
            r(13) = 0  '福祉一部負担金
            r(14) = Rdr("まる福種別")
            r(15) = Rdr("（まる福）福祉番号").ToString
            r(16) = Rdr("（まる福）受給者番号").ToString
            r(17) = Rdr("（まる福）自己負担")
            r(18) = Rdr("（まる福）自己負担額")
            r(19) = Rdr("保険者番号").ToString
            r(20) = Rdr("保険者名").ToString
            r(21) = Rdr("被保険者証記号").ToString
            r(22) = Rdr("被保険者証番号").ToString
            r(23) = Rdr("被保険者名").ToString
            r(24) = 続柄
            r(25) = Rdr("転帰")
            ' The first-treatment date is stored as yyyy/MM/dd text only when it parses as a date;
            ' otherwise the column is left unset.
            If IsDate(Rdr("初療年月日")) Then
                r(26) = Date.Parse(Rdr("初療年月日")).ToString("yyyy/MM/dd")
            End If
            r(27) = Rdr("ﾏｯｻｰｼﾞ部位数")
            r(28) = Rdr("ﾏｯｻｰｼﾞ部位数2")
            r(29) = Rdr("変形徒手肢数")
            r(30) = Rdr("鍼灸施術内容ｺｰﾄﾞ")
            r(31) = Rdr("温罨法等")
            r(32) = w鍼灸
            r(33) = w電療B
            r(34) = w電気針
            r(35) = Rdr("往療種別")
            r(37) = Rdr("保険種別_料金FLG")
            r(38) = Z_保険端数処理_月
            r(39) = 請求先保険者番号
            r(40) = 請求先保険者名
            ' Travel distance and special-area flag are zeroed when 往療種別=0, so rows without home
            ' visits carry no travel data.
            r(41) = IIf(Rdr("往療種別") = 0, 0, Rdr("施術所距離"))
            r(42) = IIf(Rdr("往療種別") = 0, 0, Rdr("施術所特別地域FLG"))
            r(43) = w県番号2
            r(44) = Rdr("返戻FLG")
            r(45) = 0
            r(46) = Rdr("レセプト回数")
            ' The delivery day and the report fee from M_管理 are kept only when a report was
            ' issued; otherwise both are 0.
            r(53) = IIf(Rdr("施術報告書交付FLG") = 0, 0, Rdr("交付日（日）"))
            r(54) = IIf(Rdr("施術報告書交付FLG") = 0, 0, T_施術報告書交付料)
            r("初検料FLG") = Rdr("初検料FLG")
            r("総括票FLG") = チェックFLG

            syuDataSet.tbl集計表.Rows.Add(r)
        End While
        Rdr.Close()

        'データのUndo時にnewRow.RowStateが変化しない不具合への対応
        Call repDataSet.Clear()

        ' Phase two walks only rows whose 月度 equals z月度. Every row added above carries that value.
        Using dv As New DataView(syuDataSet.tbl集計表)
            ' The DataView filter also uses #...# date literals, formatted yyyy/MM/dd to match the
            ' stored date.
            dv.RowFilter = "月度=#" & Date.Parse(z月度).ToString("yyyy/MM/dd") & "#"

            For Each drv As DataRowView In dv

                ' These working fields are shared with 施術明細集計 and are reset for each patient.
                ' Values left from the previous patient would otherwise leak into this patient's
                ' totals.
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
                Z_施術報告書交付料 = Nothing
                Z_施術報告書交付日 = 0
                Z_部位数 = 0
                Z_部位数2 = 0
                Z_肢数 = 0
                Z_鍼灸 = 0
                Z_術数 = 0

                ' Travel and day arrays are wiped for the same reason. Their sizes come from
                ' wherever they are declared, and later indexing assumes up to 31 day slots and
                ' enough travel slots for every travel record.
                For i = 0 To Z_往療明細.Length - 1
                    With Z_往療明細(i)
                        .前患家名 = ""
                        .住所 = ""
                        .距離 = 0
                        .特別地域 = 0
                    End With
                Next
                For i = 0 To Z_施術明細.Length - 1
                    With Z_施術明細(i)
                        .日 = 0
                        .施術A = 0
                        .施術B = 0
                        .施術C = 0
                        .前患家名 = ""
                        .往療距離 = 0
                        .往療住所 = ""
                        .特別地域 = 0
                        .施術者番号 = 0
                        .訪問FLG = 0
                    End With
                Next

                ' 施術種別 0 sets the massage flags and counts, 1 sets the acupuncture or moxibustion
                ' flags, and anything else only sets Z_施術別=3. The warm-compress flag is taken only
                ' when a massage part count is present.
                If drv("施術種別") = 0 Then
                    Z_施術別 = 0
                    If drv("ﾏｯｻｰｼﾞ部位数") >= 1 Then
                        F_マッサージFLG = 1
                        Z_部位数 = drv("ﾏｯｻｰｼﾞ部位数")
                        If drv("ﾏｯｻｰｼﾞ部位数2") >= 1 Then
                            Z_部位数2 = drv("ﾏｯｻｰｼﾞ部位数2")
                        End If
                        F_温罨法FLG = drv("温罨法等")
                    End If
                    If drv("変形徒手肢数") >= 1 Then
                        F_変形徒手FLG = 1
                        Z_肢数 = drv("変形徒手肢数")
                    End If
                ElseIf drv("施術種別") = 1 Then  'はり・きゅう
                    Z_施術別 = 1
                    Z_鍼灸 = drv("鍼灸施術内容")
                    Select Case Z_鍼灸
                        Case 1
                            F_鍼FLG = 1
                            Z_術数 = 1
                        Case 2
                            F_灸FLG = 1
                            Z_術数 = 1
                        Case Else
                            F_鍼FLG = 1
                            F_灸FLG = 1
                            Z_術数 = 2
                    End Select
                    F_電気鍼FLG = drv("鍼灸（電気針）")
                    F_電気温灸器FLG = drv("鍼灸（電気温灸器）")
                    F_電気光線器具FLG = drv("鍼灸（電気光線器具）")
                Else
                    Z_施術別 = 3
                End If
                F_往療FLG = drv("往療種別")

                Z_まる福種別 = drv("まる福種別")

                ' Self-pay codes other than 0, 1 and 2 leave Z_まる福自己負担割合 holding the previous
                ' patient's value, because this field is not in the reset list above.
                If drv("まる福自己負担") = 0 Then
                    Z_まる福自己負担割合 = 0
                ElseIf drv("まる福自己負担") = 1 Then
                    Z_まる福自己負担割合 = 1
                ElseIf drv("まる福自己負担") = 2 Then
                    Z_まる福自己負担割合 = 2
                End If

                Z_まる福自己負担額 = drv("まる福自己負担額")

                Z_施術報告書交付料 = drv("施術報告書交付料")
                Z_施術報告書交付日 = drv("施術報告書交付日")

                Z_料金FLG = drv("保険種別_料金FLG")

                Z_負担割合 = drv("負担割合")

                ' Z_初療日 becomes the day of the month only when the first treatment falls in the
                ' same year and month as z月度; otherwise it stays 0.
                If IsDate(drv("初療年月日")) Then
                    If Date.Parse(drv("初療年月日")).ToString("yyyy/MM") = Date.Parse(z月度).ToString("yyyy/MM") Then
                        Z_初療日 = Date.Parse(drv("初療年月日")).Day
                    End If
                End If
                Z_初検料FLG = drv("初検料FLG")

                ' Slot 0 always stands for the clinic itself, so patient travel records are stored
                ' from slot 1 onward. The address keeps only the text after the first "県".
                Z_往療明細(0).前患家名 = "施術所"
                Z_往療明細(0).住所 = Mid(M施術所住所, InStr(M施術所住所, "県") + 1, 80)
                Z_往療明細(0).距離 = drv("施術所距離")
                Z_往療明細(0).特別地域 = drv("施術所特別地域FLG")

                ' Next free travel slot. It rises by one per travel record of this patient.
                Dim w患者ID往療 As Integer = 1

                ' Single quotes in the patient ID are doubled so the ID stays inside the SQL
                ' string literal.
                Cmd.CommandText = "SELECT * FROM [E_患者シート（往療）] WHERE (患者ID='" & drv("患者ID").ToString.Replace("'", "''") & "')"
                Rdr = Cmd.ExecuteReader
                While Rdr.Read
                    Z_往療明細(w患者ID往療).前患家名 = Rdr("前患家名").ToString
                    Z_往療明細(w患者ID往療).住所 = Rdr("住所").ToString
                    Z_往療明細(w患者ID往療).距離 = Rdr("距離")
                    Z_往療明細(w患者ID往療).特別地域 = Rdr("特別地域FLG")
                    w患者ID往療 += 1
                End While
                Rdr.Close()

                Dim A初療数 As Integer = 0
                Dim B初療数 As Integer = 0
                Dim C初療数 As Integer = 0
                Dim D初療数 As Integer = 0

                ' Only the first row of the treatment sheet is used. It holds 31 numbered column
                ' sets, one per day, mapped to Z_施術明細(0..30).
                Cmd.CommandText = "SELECT * FROM [E_患者シート（施術）] WHERE (患者ID='" & drv("患者ID").ToString.Replace("'", "''") & "')"
                Rdr = Cmd.ExecuteReader

                If Rdr.HasRows Then
                    Rdr.Read()

                    For i As Integer = 1 To 31
                        With Z_施術明細(i - 1)
                            .日 = i
                            .施術A = Rdr("施術A" & i)
                            .施術B = Rdr("施術B" & i)
                            .施術C = Rdr("施術C" & i)
                            ' "－" marks a day with no previous-patient entry; such days keep the
                            ' reset values for name, distance and visit flag.
                            If Rdr("前患家名" & i).ToString <> "－" Then
                                .前患家名 = Rdr("前患家名" & i).ToString
                                .訪問FLG = Rdr("訪問施術" & i).ToString
                                '同じ前患家を後から収納した場合
                                For l = 0 To Z_往療明細.Length - 1
                                    If .前患家名 = Z_往療明細(l).前患家名 Then
                                        .往療距離 = Z_往療明細(l).距離
                                        .特別地域 = Z_往療明細(l).特別地域
                                        Exit For
                                    End If
                                Next l
                                ' Visit codes 1–4 only record presence. Several days with the same
                                ' code still produce one marker.
                                If .訪問FLG <> 0 Then
                                    Select Case .訪問FLG
                                        Case 1
                                            A初療数 = 1
                                        Case 2
                                            B初療数 = 1
                                        Case 3
                                            C初療数 = 1
                                        Case 4
                                            D初療数 = 1
                                    End Select
                                End If
                            End If
                        End With
                    Next i
                End If
                Rdr.Close()

                Dim w訪問施術 As String
                w訪問施術 = ""

                ' Markers are joined in fixed order ①②③④. For example, codes 3 and 1 in any day
                ' order give "①③".
                If A初療数 = 1 Then
                    w訪問施術 = "①"
                End If
                If B初療数 = 1 Then
                    w訪問施術 = w訪問施術 & "②"
                End If
                If C初療数 = 1 Then
                    w訪問施術 = w訪問施術 & "③"
                End If
                If D初療数 = 1 Then
                    w訪問施術 = w訪問施術 & "④"
                End If

                drv("訪問区分") = w訪問施術
                ' Runs after the working fields and the day and travel arrays are filled for this
                ' patient. The code below then reads repDataSet.tbl施術明細 and the Z_ totals.
                Call 施術明細集計(drv("患者ID").ToString, z月度)

                ' The largest 往療距離 among this patient's days with a travel fee is copied to the
                ' row; with no such day, the column is left as it was.
                Dim rH() As DataRow
                Dim w往療距離 As String
                '往療があり1回以上ある場合に距離情報を取る（前患家名を押さえるため）
                rH = repDataSet.tbl施術明細.Select("(患者ID='" & drv("患者ID").ToString & "') AND (往療料金>0)", "往療距離 DESC")
                If rH.Length > 0 Then
                    drv("往療距離") = rH(0)("往療距離")
                End If

                ' COUNT of days with a special-area fee for this patient, stored as 特別地域回数 after a
                ' round trip through text.
                w往療距離 = Convert.ToString(repDataSet.tbl施術明細.Compute("COUNT(日)", "(患者ID='" & drv("患者ID").ToString & "') AND (特別地域料金>0)"))

                If String.IsNullOrEmpty(w往療距離) = False Then
                    drv("特別地域回数") = Decimal.Parse(w往療距離)
                End If

                ' A zero total removes the row from the summary; every other row receives the
                ' computed day counts, amounts and burden figures.
                If Z_施術総金額 = 0 Then  'データがない場合
                    drv.Delete()
                Else
                    drv("料金FLG") = Z_料金FLG
                    drv("初療FLG") = Z_初療日

                    drv("施術日数") = Z_施術日数
                    drv("往療日数") = Z_往療日数
                    drv("施術金額") = Z_施術金額
                    drv("往療金額") = Z_往療金額
                    drv("特別地域金額") = Z_特別地域金額
                    drv("施術合計額") = Z_施術総金額

                    drv("一部負担金") = Z_一部負担金
                    drv("まる福負担額") = Z_まる福負担金
                    drv("自己負担額") = Z_自己負担金
                End If
            Next
        End Using

    End Sub

    ''' <summary>
    ''' Replaces the module's billing number and name using a fixed table keyed by a four-character
    ''' prefix. An unknown prefix keeps the prefix padded with spaces and an empty name. The
    ''' parameter is declared ByRef but is never changed.
    ''' </summary>
    Public Sub 後高県コード変換(ByRef w後高番号 As String)

        ' Each case assigns both fields; the name suffix is appended after the Select, so it
        ' applies to every case, including the fallback.
        Select Case w後高番号
            Case "3901"
                請求先保険者番号 = "39010004"
                請求先保険者名 = "北海道"
            Case "3902"
                請求先保険者番号 = "39020003"
                請求先保険者名 = "青森県"
            Case "3903"
                請求先保険者番号 = "39030002"
                請求先保険者名 = "岩手県"
            Case "3904"
                請求先保険者番号 = "39040001"
                請求先保険者名 = "宮城県"
            Case "3905"
                請求先保険者番号 = "39050000"
                請求先保険者名 = "秋田県"

            Case "3906"
                請求先保険者番号 = "39060009"
                請求先保険者名 = "山形県"
            Case "3907"
                請求先保険者番号 = "39070008"
                請求先保険者名 = "福島県"
            Case "3908"
                請求先保険者番号 = "39080007"
                請求先保険者名 = "茨城県"
            Case "3909"
                請求先保険者番号 = "39090006"
                請求先保険者名 = "栃木県"
            Case "3910"
                請求先保険者番号 = "39100003"
                請求先保険者名 = "群馬県"

            Case "3911"
                請求先保険者番号 = "39110002"
                請求先保険者名 = "埼玉県"
            Case "3912"
                請求先保険者番号 = "39120001"
                請求先保険者名 = "千葉県"
            Case "3913"
                請求先保険者番号 = "39130000"
                請求先保険者名 = "東京都"
            Case "3914"
                請求先保険者番号 = "39140009"
                請求先保険者名 = "神奈川県"
            Case "3915"
                請求先保険者番号 = "39150008"
                請求先保険者名 = "新潟県"

            Case "3916"
                請求先保険者番号 = "39160007"
                請求先保険者名 = "富山県"
            Case "3917"
                請求先保険者番号 = "39170006"
                請求先保険者名 = "石川県"
            Case "3918"
                請求先保険者番号 = "39180005"
                請求先保険者名 = "福井県"
            Case "3919"
                請求先保険者番号 = "39190004"
                請求先保険者名 = "山梨県"
            Case "3920"
                請求先保険者番号 = "39200001"
                請求先保険者名 = "長野県"

            Case "3921"
                請求先保険者番号 = "39210000"
                請求先保険者名 = "岐阜県"
            Case "3922"
                請求先保険者番号 = "39220009"
                請求先保険者名 = "静岡県"
            Case "3923"
                請求先保険者番号 = "39230008"
                請求先保険者名 = "愛知県"
            Case "3924"
                請求先保険者番号 = "39240007"
                請求先保険者名 = "三重県"
            Case "3925"
                請求先保険者番号 = "39250006"
                請求先保険者名 = "滋賀県"

            Case "3926"
                請求先保険者番号 = "39260005"
                請求先保険者名 = "京都府"
            Case "3927"
                請求先保険者番号 = "39270004"
                請求先保険者名 = "大阪府"
            Case "3928"
                請求先保険者番号 = "39280003"
                請求先保険者名 = "兵庫県"
            Case "3929"
                請求先保険者番号 = "39290002"
                請求先保険者名 = "奈良県"
            Case "3930"
                請求先保険者番号 = "39300009"
                請求先保険者名 = "和歌山県"

            Case "3931"
                請求先保険者番号 = "39310008"
                請求先保険者名 = "鳥取県"
            Case "3932"
                請求先保険者番号 = "39320007"
                請求先保険者名 = "島根県"
            Case "3933"
                請求先保険者番号 = "39330006"
                請求先保険者名 = "岡山県"
            Case "3934"
                請求先保険者番号 = "39340005"
                請求先保険者名 = "広島県"
            Case "3935"
                請求先保険者番号 = "39350004"
                請求先保険者名 = "山口県"

            Case "3936"
                請求先保険者番号 = "39360003"
                請求先保険者名 = "徳島県"
            Case "3937"
                請求先保険者番号 = "39370002"
                請求先保険者名 = "香川県"
            Case "3938"
                請求先保険者番号 = "39380001"
                請求先保険者名 = "愛媛県"
            Case "3939"
                請求先保険者番号 = "39390000"
                請求先保険者名 = "高知県"
            Case "3940"
                請求先保険者番号 = "39400007"
                請求先保険者名 = "福岡県"

            Case "3941"
                請求先保険者番号 = "39410006"
                請求先保険者名 = "佐賀県"
            Case "3942"
                請求先保険者番号 = "39420005"
                請求先保険者名 = "長崎県"
            Case "3943"
                請求先保険者番号 = "39430004"
                請求先保険者名 = "熊本県"
            Case "3944"
                請求先保険者番号 = "39440003"
                請求先保険者名 = "大分県"
            Case "3945"
                請求先保険者番号 = "39450002"
                請求先保険者名 = "宮崎県"

            Case "3946"
                請求先保険者番号 = "39460001"
                請求先保険者名 = "鹿児島県"
            Case "3947"
                請求先保険者番号 = "39470000"
                請求先保険者名 = "沖縄県"

            ' The fallback pads the four-character prefix with three half-width spaces and one
            ' full-width space instead of a real eight-digit number.
            Case Else
                請求先保険者番号 = w後高番号 & "   　"
                請求先保険者名 = ""
        End Select

        請求先保険者名 &= "後期高齢者医療広域連合"

    End Sub

    ''' <summary>
    ''' Must run after データ集計. The fee uses only unreturned rows (返戻FLG=0), and padding rows are
    ''' appended to the same table that later summaries read.
    ''' </summary>
    Public Sub 総括表集計()

        Dim w施術合計額 As Decimal
        Dim r As DataRow

        w施術合計額 = 0
        Dim WQ施術合計額 As String
        ' Compute returns DBNull when nothing matches; converting through a string lets an empty
        ' result leave the total at 0.
        WQ施術合計額 = Convert.ToString(syuDataSet.tbl集計表.Compute("SUM(施術合計額)", "返戻FLG=0"))
        If String.IsNullOrEmpty(WQ施術合計額) = False Then
            w施術合計額 = Decimal.Parse(WQ施術合計額)
        End If

        z手数料額 = 0

        ' Compares yyyyMM strings, which order like the months they encode. Months up to the
        ' cutoff use the tiered rates, and later months use the first rate on the whole total.
        If Date.Parse(M月度).ToString("yyyyMM") <= "202304" Then
            Dim r率1 As Double = 0.0385
            Dim r率2 As Double = 0.022
            Dim r率3 As Double = 0.0165
            Dim w手数料a As Double = 0
            Dim w手数料b As Double = 0
            Dim w手数料c As Double = 0
            ' For example, a total of 2,500,000 gives 38,500 + 22,000 + 8,250 = 68,750, and
            ' rounding to tens keeps 68,750.
            If w施術合計額 >= 2000000 Then
                w手数料a = 1000000 * r率1
                w手数料b = 1000000 * r率2
                w手数料c = (w施術合計額 - 2000000) * r率3
                ' Divide by ten, add 0.5, truncate with Int and multiply by ten rounds half up to
                ' the nearest 10. For example, 43,660.47 becomes 43,660.
                z手数料額 = (Int((w手数料a + w手数料b + w手数料c) / 10 + 0.5)) * 10
            ElseIf w施術合計額 >= 1000000 Then
                w手数料a = 1000000 * r率1
                w手数料b = (w施術合計額 - 1000000) * r率2
                z手数料額 = (Int((w手数料a + w手数料b) / 10 + 0.5)) * 10
            Else
                ' For example, 500,000 × 0.0385 = 19,250, giving a fee of 19,250.
                z手数料額 = (Int(w施術合計額 * r率1 / 10 + 0.5)) * 10
            End If
        Else
            Dim r率1 As Double = 0.0385
            Dim w手数料a As Double = 0
            Dim w手数料b As Double = 0
            z手数料額 = (Int(w施術合計額 * r率1 / 10 + 0.5)) * 10
        End If

        ' Pads the table to a whole number of 30-row pages. For example, 47 rows gives 47 mod 30 =
        ' 17, so 13 rows B1…B13 are added; a count already divisible by 30 adds nothing.
        Dim レコード数 As Integer
        レコード数 = syuDataSet.tbl集計表.Compute("COUNT(患者ID)", "")
        ' Padding rows use 法定FLG=999 and 施術種別=2. The 法定FLG<=3, 法定FLG=9 and 県番号 filters in the
        ' summaries below therefore leave them out, but an unfiltered view would still include
        ' them.
        If レコード数 Mod 30 <> 0 Then
            For i = 1 To 30 - レコード数 Mod 30
                r = syuDataSet.tbl集計表.NewRow
                r("月度") = Date.Parse(M月度)
                r("集計月度") = Date.Parse(M月度)
                r("患者ID") = "B" & i
                r("施術種別") = 2
                r("請求先番号") = 999999
                r("法定FLG") = 999
                syuDataSet.tbl集計表.Rows.Add(r)
            Next
        End If

    End Sub

    ''' <summary>
    ''' Returns False after showing a message when no row matches; otherwise it appends one 支給申請書
    ''' row per distinct group and returns True.
    ''' </summary>
    Function 総括票1国保集計() As Boolean

        Dim w既定 As String = ""

        'データ集計
        w既定 = "(県番号=21) AND (法定FLG<=3) AND (総括票FLG=0)"


        ' The filter selects 県番号 21, 法定FLG up to 3, and no 総括票FLG flag.
        Using dv As New DataView(syuDataSet.tbl集計表)
            dv.RowFilter = w既定

            If dv.Count = 0 Then
                MessageBox.Show("該当するデータはありません。", "データなし", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                Return False
            End If

            ' ToTable(True, …) keeps one row per distinct combination of these five columns, and
            ' each becomes one output group.
            Dim w項目() As String = {"請求先番号", "請求先名", "県番号", "法定FLG", "本人家族FLG"}
            Dim dt As DataTable = dv.ToTable(True, w項目)

            dt.Columns.Add("件数", GetType(Decimal))
            dt.Columns.Add("施術金額", GetType(Decimal))
            dt.Columns.Add("一部負担金", GetType(Decimal))

            Dim w分類項目 As String

            ' Group totals are computed over the whole tbl集計表, matching only billing number,
            ' billing name and 本人家族FLG; the filter above is not reapplied.
            For Each r As DataRow In dt.Rows

                w分類項目 = String.Format("請求先番号='" & r("請求先番号") & "' AND 請求先名='" & r("請求先名") & "' AND " & "本人家族FLG=" & r("本人家族FLG"))
                r("件数") = syuDataSet.tbl集計表.Compute("COUNT(患者ID)", w分類項目)
                r("施術金額") = syuDataSet.tbl集計表.Compute("SUM(施術合計額)", w分類項目)
                r("一部負担金") = syuDataSet.tbl集計表.Compute("SUM(一部負担金)", w分類項目)

            Next

            Dim w負担割合 As Short
            Dim w機関CD As String
            Dim w表別 As String

            For Each r As DataRow In dt.Rows
                w負担割合 = 0

                ' Only 法定FLG=2 sets a ratio here (1 for 本人家族FLG=0, otherwise 4); every other value
                ' leaves 0.
                Select Case r("法定FLG")
                    Case 1

                    Case 2
                        If r("本人家族FLG") = 0 Then
                            w負担割合 = 1
                        Else
                            w負担割合 = 4
                        End If

                    Case 3

                End Select

                w機関CD = M機関CD_マ
                w表別 = "7"

                ' Values are positional and must follow the 支給申請書 column order. The last value is
                ' the insurer's share: treatment amount minus patient burden.
                syuDataSet.tbl集計表_支給申請書.Rows.Add(New Object() _
                                                      {r("請求先番号").ToString, r("請求先名").ToString, w機関CD, w表別, r("県番号").ToString, 0, r("法定FLG"), _
                                                       0, w負担割合, r("件数"), r("施術金額"), r("施術金額") - r("一部負担金")})
            Next

        End Using

        Return True

    End Function

    ''' <summary>
    ''' Same flow as 総括票1国保集計, but the filter depends on form controls and the grouping also splits
    ''' by ratio, age flag and 国保組合FLG.
    ''' </summary>
    Function 総括票2国保集計() As Boolean

        Dim w既定 As String = ""

        ' Insurance type 1, 2 and 3 select 法定FLG 3, 1 and 2 respectively; any other selection
        ' takes all values up to 3.
        Select Case 集計表.Cmb_保険種別.SelectedValue
            Case 1
                w既定 = "(県番号=21) AND (法定FLG=3) AND (総括票FLG=0)"
            Case 2
                w既定 = "(県番号=21) AND (法定FLG=1) AND (総括票FLG=0)"
            Case 3
                w既定 = "(県番号=21) AND (法定FLG=2) AND (総括票FLG=0)"
            Case Else
                w既定 = "(県番号=21) AND (法定FLG<=3) AND (総括票FLG=0)"
        End Select

        ' The typed insurer number is inserted into the filter as is, so a quote in the text would
        ' break the filter expression.
        If Trim(集計表.保険者番号.Text) <> "" Then
            w既定 = w既定 & " AND (請求先番号='" & 集計表.保険者番号.Text & "')"
        End If

        Using dv As New DataView(syuDataSet.tbl集計表)
            dv.RowFilter = w既定

            If dv.Count = 0 Then
                MessageBox.Show("該当するデータはありません。", "データなし", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                Return False
            End If

            ' Distinct groups here also split by 負担割合, 年齢FLG and 国保組合FLG. The Compute criteria
            ' below match 請求先番号, 請求先名, 負担割合, 年齢FLG and 本人家族FLG, but not 県番号, 法定FLG or 国保組合FLG.
            Dim w項目() As String = {"請求先番号", "請求先名", "県番号", "法定FLG", "負担割合", "年齢FLG", "本人家族FLG", "国保組合FLG"}
            Dim dt As DataTable = dv.ToTable(True, w項目)

            dt.Columns.Add("件数", GetType(Decimal))
            dt.Columns.Add("施術金額", GetType(Decimal))
            dt.Columns.Add("一部負担金", GetType(Decimal))

            For Each r As DataRow In dt.Rows

                Dim w分類項目 = String.Format("請求先番号='" & r("請求先番号") & "' AND 請求先名='" & r("請求先名") & "' AND " &
                                "負担割合=" & r("負担割合") & " AND 年齢FLG=" & r("年齢FLG") &
                                " AND 本人家族FLG=" & r("本人家族FLG"))
                r("件数") = syuDataSet.tbl集計表.Compute("COUNT(患者ID)", w分類項目)
                r("施術金額") = syuDataSet.tbl集計表.Compute("SUM(施術合計額)", w分類項目)
                r("一部負担金") = syuDataSet.tbl集計表.Compute("SUM(一部負担金)", w分類項目)

            Next

            Dim w負担割合 As Short
            Dim w機関CD As String
            Dim w表別 As String
            Dim w国保一部負担 As Integer

            ' Ratio codes: 法定FLG=1 gives 1 for 負担割合=1, otherwise by 年齢FLG (1 gives 1 when 負担割合=2,
            ' else 2; 3 gives 4; else 3). 法定FLG=2 gives 5 for 年齢FLG=3, else 1 or 4 by 本人家族FLG.
            ' 法定FLG=3 gives 7 for 負担割合=3, else 6.
            For Each r As DataRow In dt.Rows
                w負担割合 = 0

                Select Case r("法定FLG")
                    Case 1
                        If r("負担割合") = 1 Then
                            w負担割合 = 1
                        Else
                            If r("年齢FLG") = 1 Then
                                If r("負担割合") = 2 Then
                                    w負担割合 = 1
                                Else
                                    w負担割合 = 2
                                End If
                            ElseIf r("年齢FLG") = 3 Then
                                w負担割合 = 4
                            Else
                                w負担割合 = 3
                            End If
                        End If

                    Case 2
                        If r("年齢FLG") = 3 Then
                            w負担割合 = 5
                        ElseIf r("本人家族FLG") = 0 Then
                            w負担割合 = 1
                        Else
                            w負担割合 = 4
                        End If

                    Case 3
                        If r("負担割合") = 3 Then
                            w負担割合 = 7
                        Else
                            w負担割合 = 6
                        End If
                End Select

                w機関CD = M機関CD_マ
                w表別 = "7"

                w国保一部負担 = 0
                ' For 国保組合 rows, the raw 負担割合 is also written to the output; other rows write 0.
                If r("国保組合FLG") = 1 Then
                    w国保一部負担 = r("負担割合")
                End If

                ' 国保組合FLG goes in the sixth position, where the other two summaries write 0.
                syuDataSet.tbl集計表_支給申請書.Rows.Add(New Object() _
                                                      {r("請求先番号").ToString, r("請求先名").ToString, w機関CD, w表別, r("県番号").ToString, r("国保組合FLG"), r("法定FLG"), _
                                                       w国保一部負担, w負担割合, r("件数"), r("施術金額"), r("施術金額") - r("一部負担金")})
            Next

        End Using

        Return True

    End Function

    ''' <summary>
    ''' Permanently removes rows from the shared tbl集計表: 県番号 21 with 法定FLG up to 3, 法定FLG=9, and
    ''' 総括票FLG=1. Any summary run afterwards on the same table no longer sees them.
    ''' </summary>
    Function 総括票2その他集計() As Boolean

        Using dv As New DataView(syuDataSet.tbl集計表)

            ' Each deletion uses its own view, so a later filter runs only over the rows left by
            ' the earlier ones.
            dv.RowFilter = "(県番号=21) AND (法定FLG<=3)"

            For Each v As DataRowView In dv
                v.Delete()
            Next
        End Using

        Using dv As New DataView(syuDataSet.tbl集計表)

            dv.RowFilter = "(法定FLG=9)"

            For Each v As DataRowView In dv
                v.Delete()
            Next
        End Using

        Using dv As New DataView(syuDataSet.tbl集計表)

            dv.RowFilter = "(総括票FLG=1)"

            For Each v As DataRowView In dv
                v.Delete()
            Next
        End Using


        ''ここまでで法定除外レコードを削除
        Dim w後期条件 As New List(Of String)
        ' Index 0 of the combo adds no condition. With no conditions, Join gives an empty filter
        ' and the view shows every remaining row.
        If 集計表.Cmb_保険種別.SelectedIndex > 0 Then
            w後期条件.Add("(保険種別ｺｰﾄﾞ=" & 集計表.Cmb_保険種別.SelectedValue & ")")
        End If

        '保険者番号検索条件追加
        If Trim(集計表.保険者番号.Text) <> "" Then
            w後期条件.Add("(請求先番号='" & Trim(集計表.保険者番号.Text) & "')")
        End If

        Using dv As New DataView(syuDataSet.tbl集計表)

            ' Only the optional type and insurer conditions apply here; the exclusions were done
            ' by the deletes above.
            dv.RowFilter = String.Join(" AND ", w後期条件)

            If dv.Count = 0 Then
                MessageBox.Show("該当するデータはありません。", "データなし", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                Return False
            End If

            Dim w項目() As String = {"請求先番号", "請求先名", "県番号", "法定FLG", "本人家族FLG"}
            Dim dt As DataTable = dv.ToTable(True, w項目)

            dt.Columns.Add("件数", GetType(Decimal))
            dt.Columns.Add("施術金額", GetType(Decimal))
            dt.Columns.Add("一部負担金", GetType(Decimal))

            Dim w分類項目 As String

            For Each r As DataRow In dt.Rows

                w分類項目 = String.Format("請求先番号='" & r("請求先番号") & "' AND 請求先名='" & r("請求先名") & "' AND " & "本人家族FLG=" & r("本人家族FLG"))
                r("件数") = syuDataSet.tbl集計表.Compute("COUNT(患者ID)", w分類項目)
                r("施術金額") = syuDataSet.tbl集計表.Compute("SUM(施術合計額)", w分類項目)
                r("一部負担金") = syuDataSet.tbl集計表.Compute("SUM(一部負担金)", w分類項目)

            Next

            Dim w負担割合 As Short
            Dim w機関CD As String
            Dim w表別 As String

            For Each r As DataRow In dt.Rows
                w負担割合 = 0

                ' Ratio is 1 for 本人家族FLG=0 and 2 otherwise.
                If r("本人家族FLG") = 0 Then
                    w負担割合 = 1
                Else
                    w負担割合 = 2
                End If

                w機関CD = M機関CD_マ
                w表別 = "7"
                ' Rows from another prefecture use the first or second out-of-prefecture
                ' institution code and table type when their 県番号 matches; otherwise they keep the
                ' defaults M機関CD_マ and "7".
                If r("県番号") <> M県番号 Then
                    If r("県番号") = M機関県外_県番号1 Then
                        w機関CD = M機関県外_機関CD1
                        w表別 = M機関県外_表別1
                    ElseIf r("県番号") = M機関県外_県番号2 Then
                        w機関CD = M機関県外_機関CD2
                        w表別 = M機関県外_表別2
                    End If
                End If

                ' Same positional layout as the other summaries, with 0 in both 国保 positions.
                syuDataSet.tbl集計表_支給申請書.Rows.Add(New Object() _
                                                      {r("請求先番号").ToString, r("請求先名").ToString, w機関CD, w表別, r("県番号").ToString, 0, r("法定FLG"), _
                                                       0, w負担割合, r("件数"), r("施術金額"), r("施術金額") - r("一部負担金")})
            Next

        End Using

        Return True

    End Function

End Module
