''' <summary>
''' Builds the report-dataset rows that drive continuous printing of claim forms, treatment reports
''' and condition forms. レセプト印刷データ作成 first resets the shared Z_ and F_ values for one patient. It
''' then reads that patient's rows through the shared Cmd and Rdr, calls 施術明細集計 and レセプト内訳データ作成, and
''' adds rows to the claim tables. 施術報告書データ作成 and 状態記入書データ作成 add rows either for one patient or for
''' every patient with 連続発行FLG set. All queries share the single Rdr, so each reader is closed
''' before the next query opens. 状態記入書 works on whatever row its caller's loop has just read.
''' </summary>
Module Module_連続印刷共通
    ''' <summary>
    ''' Print-on/off switches for the name fields, all starting at 1. Each claim copies them into
    ''' local Ch/Cf values and writes those to columns 112–117, so a per-patient override never
    ''' changes the values kept here.
    ''' </summary>
    Public Mh申請欄氏名FLG As Integer = 1
    Public Mh委任欄氏名FLG As Integer = 1
    Public Mh施術欄氏名FLG As Integer = 1
    Public Mf申請欄氏名FLG As Integer = 1
    Public Mf委任欄氏名FLG As Integer = 1
    Public Mf施術欄氏名FLG As Integer = 1

#Region "レセプト印刷データ作成"

    ''' <summary>
    ''' Fills the claim tables for one patient ID in a fixed order: reset, read the summary query,
    ''' read the travel sheet, read the daily grid, run the two summary routines, then add one row
    ''' each for patient, condition, treatment month and body chart. Later steps read Z_ and F_
    ''' values set by earlier ones, so the order must not change. If a query returns no row, the
    ''' values it would set keep their reset or default values.
    ''' </summary>
    Sub レセプト印刷データ作成(ByVal z患者ID As String)

        ' These flags and counters live at module level and outlive a single call. F_鍼FLG, F_灸FLG
        ' and F_電療FLG are incremented further down, so without this reset one patient's counts
        ' would be added to the previous patient's in a print run.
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
        Z_施術別 = 0
        Z_部位数 = 0
        Z_部位数2 = 0
        Z_肢数 = 0
        Z_鍼灸 = 0
        Z_術数 = 0
        Z_施術報告書交付料 = 0
        Z_施術報告書交付日 = 0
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

        ' Travel slots are matched by name further down, so a slot left over from the previous
        ' patient could wrongly match this patient's visit names.
        For i As Integer = 0 To Z_往療明細.Length - 1
            With Z_往療明細(i)
                .前患家名 = ""
                .住所 = ""
                .距離 = 0
                .特別地域 = 0
            End With
        Next
        ' Every day slot is cleared because the grid loop below only overwrites fields for days
        ' that meet its conditions.
        For i As Integer = 0 To Z_施術明細.Length - 1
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

        'まる福種別・まる福自己負担・自己負担額をQ_連続印刷クエリから取り出し
        Cmd.CommandText = "SELECT * FROM [Q_連続印刷] WHERE (患者ID='" & Replace(z患者ID, "'", "''") & "')"
        ' Single quotes in the ID are doubled so the SQL literal stays intact. Only the first
        ' returned row is read.
        Rdr = Cmd.ExecuteReader
        If Rdr.HasRows Then
            Rdr.Read()

            '月報データの取得（施術種別・負担割合・初療年月日・初検料・施術所）
            If Rdr("施術種別") = 0 Then 'マッサージ
                ' Treatment kind 0 takes the massage branch and any other value the acupuncture
                ' branch. Z_施術別 (0 or 1) later decides the day counting in the grid loop and the
                ' institution code.
                Z_施術別 = 0
                ' Massage body-part flags, the second part set and the warm-compress flag are only
                ' taken when the massage part count is at least 1. Otherwise they keep their reset
                ' value of 0.
                If Rdr("ﾏｯｻｰｼﾞ部位数") >= 1 Then
                    F_マッサージFLG = 1
                    Z_部位数 = Rdr("ﾏｯｻｰｼﾞ部位数")
                    If Rdr("@躰幹") = 1 Then Z_マ躰幹 = 1
                    If Rdr("@右上肢") = 1 Then Z_マ右上肢 = 1
                    If Rdr("@左上肢") = 1 Then Z_マ左上肢 = 1
                    If Rdr("@右下肢") = 1 Then Z_マ右下肢 = 1
                    If Rdr("@左下肢") = 1 Then Z_マ左下肢 = 1

                    If Rdr("ﾏｯｻｰｼﾞ部位数2") >= 1 Then
                        Z_部位数2 = Rdr("ﾏｯｻｰｼﾞ部位数2")
                        If Rdr("@躰幹2") = 1 Then Z_マ躰幹2 = 1
                        If Rdr("@右上肢2") = 1 Then Z_マ右上肢2 = 1
                        If Rdr("@左上肢2") = 1 Then Z_マ左上肢2 = 1
                        If Rdr("@右下肢2") = 1 Then Z_マ右下肢2 = 1
                        If Rdr("@左下肢2") = 1 Then Z_マ左下肢2 = 1
                    End If

                    F_温罨法FLG = Rdr("温罨法等")
                End If
                ' The deformity-manipulation limbs are read independently of the massage count, so
                ' a row can set both kinds of treatment.
                If Rdr("変形徒手肢数") >= 1 Then
                    F_変形徒手FLG = 1
                    Z_肢数 = Rdr("変形徒手肢数")
                    If Rdr("変形徒手（右上肢）") = 1 Then Z_変右上肢 = 1
                    If Rdr("変形徒手（左上肢）") = 1 Then Z_変左上肢 = 1
                    If Rdr("変形徒手（右下肢）") = 1 Then Z_変右下肢 = 1
                    If Rdr("変形徒手（左下肢）") = 1 Then Z_変左下肢 = 1
                End If
            Else
                Z_施術別 = 1
                ' Content code 1 or 2 gives one technique. Every other value, including 0, gives
                ' two.
                Z_鍼灸 = Rdr("鍼灸施術内容ｺｰﾄﾞ")
                Select Case Z_鍼灸
                    Case 1
                        Z_術数 = 1
                    Case 2
                        Z_術数 = 1
                    Case Else
                        Z_術数 = 2
                End Select
                ' The combined electro-therapy number is zero-padded to three digits, and each
                ' digit becomes one flag. For example, 101 gives "101", so 電気鍼 is 1, 電気温灸器 is 0
                ' and 電気光線器具 is 1, while 1 gives "001", so only the third flag is set. A value
                ' that is not an integer makes Integer.Parse throw.
                Dim S_鍼灸電療 As String = String.Format("{0:D3}", Integer.Parse(CType(Rdr("鍼灸電療"), String)))
                F_電気鍼FLG = Mid(S_鍼灸電療, 1, 1)
                F_電気温灸器FLG = Mid(S_鍼灸電療, 2, 1)
                F_電気光線器具FLG = Mid(S_鍼灸電療, 3, 1)
            End If
            F_往療FLG = Rdr("往療種別")
            Z_まる福種別 = Rdr("まる福種別")
            ' まる福自己負担_保険によって異なる内容が入っている。
            If Rdr("（まる福）自己負担") = 0 Then
                ' Only codes 0, 1 and 2 are copied. Any other code leaves Z_まる福自己負担割合 as it was,
                ' and it is not among the values reset at the top.
                Z_まる福自己負担割合 = 0
            ElseIf Rdr("（まる福）自己負担") = 1 Then
                Z_まる福自己負担割合 = 1
            ElseIf Rdr("（まる福）自己負担") = 2 Then
                Z_まる福自己負担割合 = 2
            End If
            Z_まる福自己負担額 = Rdr("（まる福）自己負担額")
            ' The report fee and day are set only when the issue flag is 1. Otherwise both stay 0
            ' from the reset.
            If Rdr("施術報告書交付FLG") = 1 Then
                Z_施術報告書交付料 = T_施術報告書交付料
                Z_施術報告書交付日 = Rdr("交付日（日）")
            End If
            Z_料金FLG = Rdr("保険種別_料金FLG")
            ' Maps the stored share code: 0→1, 1 and 2→3, 3 and 4→2, 9→0. Any other code leaves
            ' Z_負担割合 unchanged.
            Select Case Rdr("負担割合")
                Case 0
                    Z_負担割合 = 1
                Case 1
                    Z_負担割合 = 3
                Case 2
                    Z_負担割合 = 3
                Case 3
                    Z_負担割合 = 2
                Case 4
                    Z_負担割合 = 2
                Case 9
                    Z_負担割合 = 0
            End Select
            ' The first-treatment day is kept only when that date falls in the billing month
            ' (compared as yyyy/MM). A first treatment on the 15th of the billing month gives 15,
            ' and one in an earlier month leaves 0.
            If IsDate(Rdr("初療年月日")) Then
                If DateTime.Parse(Rdr("初療年月日")).ToString("yyyy/MM") = DateTime.Parse(M月度).ToString("yyyy/MM") Then
                    Z_初療日 = Rdr("初療年月日").Day
                End If
            End If
            Z_初検料FLG = Rdr("初検料FLG")

            ' Slot 0 of the travel table always stands for the clinic itself. Its address is the
            ' text after the first "県", up to 80 characters. If there is no "県", InStr returns 0
            ' and Mid starts at 1, so the whole address is kept.
            Z_往療明細(0).前患家名 = "施術所"
            Z_往療明細(0).住所 = Mid(M施術所住所, InStr(M施術所住所, "県") + 1, 80)
            Z_往療明細(0).距離 = Rdr("施術所距離")
            Z_往療明細(0).特別地域 = Rdr("施術所特別地域FLG")

            Dim S保険種別 As String = Rdr("保険種別ｺｰﾄﾞ").ToString
            Dim S保険者番号 As String = Rdr("保険者番号").ToString
        End If
        Rdr.Close()

        ' 往療データ作成
        Dim i往 As Integer
        ' Visited-house rows fill slots from 1 upward in reader order, because slot 0 is already
        ' the clinic.
        i往 = 1
        Cmd.CommandText = "SELECT * FROM [E_患者シート（往療）] WHERE (患者ID='" & Replace(z患者ID, "'", "''") & "')"
        Rdr = Cmd.ExecuteReader
        ' Each stored 前患家名 is what the daily grid later matches against to find that day's
        ' distance, address and special-area flag.
        Do While Rdr.Read = True
            Z_往療明細(i往).前患家名 = Rdr("前患家名").ToString
            Z_往療明細(i往).住所 = Rdr("住所").ToString
            Z_往療明細(i往).距離 = Rdr("距離")
            Z_往療明細(i往).特別地域 = Rdr("特別地域FLG")

            i往 += 1
        Loop
        Rdr.Close()

        '施術明細データ作成
        Cmd.CommandText = "SELECT * FROM [E_患者シート（施術）] WHERE (患者ID='" & Replace(z患者ID, "'", "''") & "')"
        Rdr = Cmd.ExecuteReader
        ' The daily sheet is a single wide row with one column per day for each field, e.g.
        ' 施術A1…施術A31. Day i goes into slot i-1.
        If Rdr.HasRows Then
            Rdr.Read()
            For i As Integer = 1 To 31
                With Z_施術明細(i - 1)
                    .日 = i
                    .施術A = Rdr("施術A" & i)
                    .施術B = Rdr("施術B" & i)
                    .施術C = Rdr("施術C" & i)

                    ' Travel details are looked up only on days with A or B above 0 and a
                    ' previous-house name other than "－". The first slot whose name matches wins,
                    ' so "施術所" finds slot 0. A name with no match leaves distance 0 and address
                    ' empty.
                    If Rdr("施術A" & i) > 0 OrElse Rdr("施術B" & i) > 0 Then
                        If Not Rdr("前患家名" & i).ToString = "－" Then
                            .前患家名 = Rdr("前患家名" & i).ToString
                            .訪問FLG = Rdr("訪問施術" & i).ToString
                            For j往 As Integer = 0 To Z_往療明細.Length - 1
                                If .前患家名 = Z_往療明細(j往).前患家名 Then
                                    .往療距離 = Z_往療明細(j往).距離
                                    .往療住所 = Z_往療明細(j往).住所
                                    .特別地域 = Z_往療明細(j往).特別地域
                                    Exit For
                                End If
                            Next
                        End If
                    End If
                    ' The practitioner number is stored for every day, whether or not treatment
                    ' took place.
                    .施術者番号 = Rdr("往療施術者" & i).ToString
                    ' In acupuncture mode each day counts as a 鍼 day only when A is set without B,
                    ' and as a 灸 day only when B is set without A. A day with both counts as
                    ' neither. C is counted on its own, so the flags end up as day counts rather
                    ' than 0/1.
                    If Z_施術別 = 1 Then
                        If Rdr("施術A" & i) > 0 AndAlso Rdr("施術B" & i) = 0 Then
                            F_鍼FLG += 1
                        End If
                        If Rdr("施術A" & i) = 0 AndAlso Rdr("施術B" & i) > 0 Then
                            F_灸FLG += 1
                        End If
                        If Rdr("施術C" & i) > 0 Then
                            F_電療FLG += 1
                        End If
                    End If
                End With
            Next
        End If
        ' The reader must be closed here because the two routines that follow are called with the
        ' shared Cmd still in use. They run only after the grid and travel data above are in
        ' place.
        Rdr.Close()
        施術明細集計(z患者ID, M月度)
        レセプト内訳データ作成(z患者ID)
        ' Plain-named fields feed the main claim and payee sections. The 等-prefixed set is copied
        ' from the insurance card and master data for the contact and まる福 sections.
        Dim S患者名 As String = ""
        Dim S委任名 As String = ""
        Dim S委任郵便番号 As String = ""
        Dim S委任住所 As String = ""
        Dim S等委任名 As String = ""
        Dim S等委任住所 As String = ""
        Dim S等世帯主名 As String = ""
        Dim S等郵便番号 As String = ""
        Dim S等住所 As String = ""
        Dim S等電話番号 As String = ""
        Dim S被保険者名 As String = ""
        Dim S住所 As String = ""
        Dim Iまる福申請者FLG As Integer = 0
        Dim Sまる福世帯主名 As String = ""
        Dim Sまる福氏名 As String = ""
        Dim Sまる福郵便番号 As String = ""
        Dim Sまる福住所 As String = ""
        Dim Sまる福電話番号 As String = ""
        Dim S登録番号 As String = ""
        Dim I預金種別 As Integer = 0
        Dim S金融機関名 As String = ""
        Dim I金融機関種別 As Integer = 0
        Dim S支店名 As String = ""
        Dim I支店種別 As Integer = 0
        Dim S口座番号 As String = ""
        Dim S預金者名 As String = ""
        Dim S預金者名カナ As String = ""
        Dim I等預金種別 As Integer = 0
        Dim S等金融機関名 As String = ""
        Dim I等金融機関種別 As Integer = 0
        Dim S等支店名 As String = ""
        Dim I等支店種別 As Integer = 0
        Dim S等口座番号 As String = ""
        Dim S等預金者名 As String = ""
        Dim S等預金者名カナ As String = ""

        Dim I申請者FLG As Integer = 0
        Dim Iﾚｾﾌﾟﾄ施術者番号 As Integer = 0
        Dim Iﾚｾﾌﾟﾄ支払機関 As Integer = 0
        Dim Iﾚｾﾌﾟﾄ委任代理人 As Integer = 0
        Dim Sﾚｾﾌﾟﾄ保種略称 As String = ""
        ' Local copies, so the per-patient raise below never changes the module-level defaults.
        Dim Ch申請欄氏名FLG As Integer = Mh申請欄氏名FLG
        Dim Ch委任欄氏名FLG As Integer = Mh委任欄氏名FLG
        Dim Ch施術欄氏名FLG As Integer = Mh施術欄氏名FLG
        Dim Cf申請欄氏名FLG As Integer = Mf申請欄氏名FLG
        Dim Cf委任欄氏名FLG As Integer = Mf委任欄氏名FLG
        Dim Cf施術欄氏名FLG As Integer = Mf施術欄氏名FLG
        Dim I転帰 As Integer = 0
        Dim I往療種別 As Integer = 0
        Dim D施術所距離 As Double = 0
        Dim Iレセプト回数 As Integer = 0
        Dim S領収書年号 As String = ""
        Dim S領収書年 As String = ""
        Dim S領収書月 As String = ""
        Dim S領収書日 As String = ""

        ' The row is created before the query and added further down even if the query returns
        ' nothing, in which case only the columns set later are filled.
        Dim drP As DataRow = repDataSet.tblレセプト患者.NewRow
        Cmd.CommandText = "SELECT * FROM [Q_連続印刷（tblレセプト患者）] WHERE (患者ID='" & Replace(z患者ID, "'", "''") & "')"
        Rdr = Cmd.ExecuteReader
        If Rdr.HasRows Then
            Rdr.Read()
            S患者名 = Rdr("患者名").ToString
            Dim s生年月日 As String = ""
            ' A year of "0" means no birth date, so a blank template is printed. Each part is a
            ' string, so the "#" picture is ignored and only the width 2 applies: year "5", month
            ' "12", day "3" gives " 5年 12月  3日生".
            If Rdr("生年月日（年）").ToString <> "0" Then
                s生年月日 = s生年月日 & String.Format("{0,2:#}", Rdr("生年月日（年）").ToString) & "年 "
                s生年月日 = s生年月日 & String.Format("{0,2:#}", Rdr("生年月日（月）").ToString) & "月 "
                s生年月日 = s生年月日 & String.Format("{0,2:#}", Rdr("生年月日（日）").ToString) & "日生"
            Else
                s生年月日 = "  年   月   日生"
            End If

            '♦市の負担
            Dim 市負担被保険者 As Integer = 0
            Dim 市負担国民健康保険 As Integer = 0
            ' The same share code yields two values. 市負担被保険者 is printed in column 17, and both
            ' values decide the 短期・長期区分 below.
            Select Case Rdr("負担割合")
                Case 0
                    市負担被保険者 = 1
                    市負担国民健康保険 = 1
                Case 1
                    市負担被保険者 = 3
                    市負担国民健康保険 = 1
                Case 2
                    市負担被保険者 = 3
                    市負担国民健康保険 = 0
                Case 3
                    市負担被保険者 = 2
                    市負担国民健康保険 = 0
                Case 4
                    市負担被保険者 = 2
                    市負担国民健康保険 = 1
                Case 9
                    市負担被保険者 = 0
                    市負担国民健康保険 = 0
            End Select

            '♦受領委任
            Dim 受領委任 As Integer = 0
            ' 受領委任 is 1 only when the relationship is not "本人" and the 世帯主でない本人 flag is 0.
            If Rdr("続柄").ToString <> "本人" Then
                If Rdr("世帯主でない本人") = 0 Then
                    受領委任 = 1
                End If
            End If

            '♦短期・長期区分
            Dim _短期長期区分 As Integer = 0
            ' Start at 2 for 本人 and 6 otherwise, then override from the share codes. Code 0 (1,1)
            ' and code 4 (2,1) give 8, code 3 (2,0) gives 4, and code 1 (3,1) gives 0. Codes 2 and
            ' 9 keep 2 or 6.
            If Rdr("続柄").ToString = "本人" Then
                _短期長期区分 = 2
            Else
                _短期長期区分 = 6
            End If
            If 市負担被保険者 = 1 And 市負担国民健康保険 = 1 Then
                _短期長期区分 = 8
            End If
            If 市負担被保険者 = 2 Then
                If 市負担国民健康保険 = 1 Then
                    _短期長期区分 = 8
                Else
                    _短期長期区分 = 4
                End If
            End If
            If 市負担被保険者 = 3 And 市負担国民健康保険 = 1 Then
                _短期長期区分 = 0
            End If

            ' These values are kept in locals because the reader is closed before they are used
            ' for dates, payee and institution code.
            I申請者FLG = Rdr("@法定FLG")
            I転帰 = Rdr("転帰")
            I往療種別 = Rdr("往療種別")
            D施術所距離 = Rdr("施術所距離")
            Iまる福申請者FLG = Rdr("まる福申請者FLG")
            Iﾚｾﾌﾟﾄ施術者番号 = Rdr("@ﾚｾﾌﾟﾄ施術者番号")
            Iﾚｾﾌﾟﾄ支払機関 = Rdr("@ﾚｾﾌﾟﾄ支払機関")
            Iﾚｾﾌﾟﾄ委任代理人 = Rdr("@ﾚｾﾌﾟﾄ委任代理人")
            Sﾚｾﾌﾟﾄ保種略称 = Rdr("ﾚｾﾌﾟﾄ保種略称").ToString
            ' A non-negative per-patient @委任代理人 replaces the claim default. A negative value
            ' leaves the default in effect.
            If Rdr("@委任代理人") >= 0 Then Iﾚｾﾌﾟﾄ委任代理人 = Rdr("@委任代理人")
            ' The patient's print flag can only turn a 0 name switch on. It never turns a 1 off.
            If Ch委任欄氏名FLG = 0 And Rdr("申請者名印字FLG") <> 0 Then Ch委任欄氏名FLG = 1
            If Cf委任欄氏名FLG = 0 And Rdr("申請者名印字FLG") <> 0 Then Cf委任欄氏名FLG = 1

            Iレセプト回数 = Rdr("レセプト回数")
            S領収書年号 = Rdr("領収書（年号）").ToString
            S領収書年 = Rdr("領収書（年）").ToString
            S領収書月 = Rdr("領収書（月）").ToString
            S領収書日 = Rdr("領収書（日）").ToString

            ' Columns are filled by ordinal, so every index must match the column order of
            ' tblレセプト患者. Column 20 carries the visit reason only when 往療種別 reads "1".
            drP(0) = z患者ID
            drP(1) = S患者名
            drP(2) = Rdr("ﾌﾘｶﾞﾅ").ToString
            drP(3) = Z_施術別
            drP(4) = Rdr("性別")
            drP(5) = Rdr("生年月日（年号）")
            drP(6) = Rdr("生年月日（年号名）").ToString
            drP(7) = Rdr("生年月日（年）").ToString
            drP(8) = Rdr("生年月日（月）").ToString
            drP(9) = Rdr("生年月日（日）").ToString
            drP(10) = s生年月日
            drP(11) = Rdr("続柄").ToString
            drP(12) = Rdr("世帯主でない本人")
            drP(13) = Rdr("保険種別ｺｰﾄﾞ")
            drP(14) = Rdr("保険種別名").ToString
            drP(15) = Sﾚｾﾌﾟﾄ保種略称
            drP(16) = I申請者FLG
            drP(17) = 市負担被保険者 ' 市負担の欄
            drP(18) = 受領委任
            drP(19) = _短期長期区分
            drP(20) = IIf(Rdr("往療種別").ToString = "1", Rdr("往療理由").ToString, "")
            drP(40) = Z_まる福種別
            drP(41) = Rdr("まる福略称名").ToString
            drP(42) = Rdr("（まる福）自己負担")
            drP(43) = Rdr("（まる福）自己負担額")
            drP(44) = Z_まる福償還払FLG
            ' まる福 identifiers are blanked when the まる福 type is 0 or negative.
            drP(45) = IIf(Rdr("まる福種別") <= 0, "", Rdr("（まる福）福祉番号").ToString)
            drP(46) = IIf(Rdr("まる福種別") <= 0, "", Rdr("（まる福）市町村名").ToString)
            drP(47) = IIf(Rdr("まる福種別") <= 0, "", Rdr("（まる福）受給者番号").ToString)
            ' Visit-reason codes are copied only for visit type 1. Otherwise the flag and all
            ' three codes are 0.
            If Rdr("往療種別") = 1 Then
                drP(118) = 1
                drP(119) = Rdr("往療理由ｺｰﾄﾞ1")
                drP(120) = Rdr("往療理由ｺｰﾄﾞ2")
                drP(121) = Rdr("往療理由ｺｰﾄﾞ3")
            Else
                drP(118) = 0
                drP(119) = 0
                drP(120) = 0
                drP(121) = 0
            End If
            drP(122) = Rdr("要介護度").ToString
            drP(123) = Rdr("施術終了FLG")
            drP(124) = M会社名1
            drP(125) = M会社名2
            drP(126) = 0
        End If
        Rdr.Close()

        '患者シート（保険証データ
        Cmd.CommandText = "SELECT * FROM [E_患者シート（保険証）] WHERE (患者ID='" & Replace(z患者ID, "'", "''") & "')"
        ' This second query fills the insurer and insured-person columns of the same patient row.
        Rdr = Cmd.ExecuteReader
        If Rdr.HasRows Then
            Rdr.Read()

            '生年月日「.  .  」生
            Dim s生年月日 As String = ""
            If Rdr("生年月日（年）").ToString <> "0" Then
                s生年月日 = s生年月日 & String.Format("{0,2:#}", Rdr("生年月日（年）").ToString) & "年 "
                s生年月日 = s生年月日 & String.Format("{0,2:#}", Rdr("生年月日（月）").ToString) & "月 "
                s生年月日 = s生年月日 & String.Format("{0,2:#}", Rdr("生年月日（日）").ToString) & "日生"
            Else
                s生年月日 = "  年   月   日生"
            End If
            ' 資格取得年月日

            Dim s資格取得年月日 As String = ""
            ' Unlike the birth date, this string starts with the era text. Year "0" gives a blank
            ' template.
            If Rdr("資格取得（年）").ToString <> "0" Then
                s資格取得年月日 = Rdr("資格取得（年号）").ToString & " " & String.Format("{0,2:#}", Rdr("資格取得（年）").ToString) & "年 "
                s資格取得年月日 = s資格取得年月日 & String.Format("{0,2:#}", Rdr("資格取得（月）").ToString) & "月 "
                s資格取得年月日 = s資格取得年月日 & String.Format("{0,2:#}", Rdr("資格取得（日）").ToString) & "日"
            Else
                s資格取得年月日 = "   年   月   日"
            End If

            Dim _s保険者名 As String = ""
            Dim _半角保険者名 As String = StrConv(Rdr("保険者名").ToString.Trim, VbStrConv.Wide)
            If Not String.IsNullOrEmpty(_半角保険者名) Then
                If _半角保険者名.Length > 16 Then
                    _s保険者名 = "( " & _半角保険者名
                Else
                    _s保険者名 = "( " & Mid(_半角保険者名, 1, 1)
                    For _i As Integer = 2 To _半角保険者名.Length
                        _s保険者名 = _s保険者名 & Space(1) & Mid(_半角保険者名, _i, 1)
                    Next
                End If
                _s保険者名 = StrConv((_s保険者名 & " )"), VbStrConv.Wide)
            End If

            ' Contact fields and the patient-section name and address all come from the card. The
            ' 委任代理人 choice below may blank them again.
            S等世帯主名 = Rdr("被保険者名").ToString
            S等郵便番号 = Rdr("郵便番号").ToString
            S等住所 = Rdr("住所").ToString
            S等電話番号 = Rdr("電話番号").ToString
            S被保険者名 = Rdr("被保険者名").ToString
            S住所 = Rdr("住所").ToString

            drP(21) = Rdr("保険者番号").ToString
            drP(22) = Rdr("保険者名").ToString
            drP(23) = _s保険者名
            drP(24) = Rdr("保険者所在地").ToString
            drP(25) = Rdr("被保険者証記号").ToString
            drP(26) = Rdr("被保険者証番号").ToString
            drP(27) = Rdr("被保険者名").ToString
            drP(28) = Rdr("被保険者ｶﾅ").ToString
            drP(29) = Rdr("生年月日（年号ｺｰﾄﾞ）")
            drP(30) = Rdr("生年月日（年号）")
            drP(31) = s生年月日
            drP(32) = Rdr("性別")
            drP(33) = Rdr("郵便番号").ToString
            drP(34) = Rdr("住所").ToString
            drP(35) = Rdr("住所ｶﾅ").ToString
            drP(36) = Rdr("電話番号").ToString
            drP(37) = Rdr("事業所の名称").ToString
            drP(38) = Rdr("事業所の所在地").ToString
            drP(39) = s資格取得年月日

            '変更無
            drP(66) = Rdr("患者郵便番号").ToString
            drP(67) = Rdr("患者住所").ToString
            drP(68) = Rdr("患者電話番号").ToString

        End If
        Rdr.Close()

        ' The insurer number is read back from column 21. Text that will not parse gives 0. It is
        ' padded to eight digits and characters 3–4 are taken, so 123456 becomes "00123456" and
        ' then "12". A missing card row gives "00".
        Dim m保険者番号 As Integer
        Integer.TryParse(drP("保険者番号").ToString, m保険者番号)
        Dim _県番号 As String = Mid(String.Format("{0:D8}", m保険者番号), 3, 2)

        ' 委任者
        Select Case Iﾚｾﾌﾟﾄ委任代理人
            ' Code 0 uses the master 委任人 details and 1 the 代理人 details. Code 2 sets Z_償還払FLG and
            ' blanks the patient-section name and address, and 3 only blanks them.
            Case 0 ' Ⅰ委任人
                S委任名 = M委任人名
                S委任郵便番号 = M委任人郵便番号
                S委任住所 = M委任人住所
            Case 1 ' Ⅰ代理人
                S委任名 = M代理人名
                S委任郵便番号 = M代理人郵便番号
                S委任住所 = M代理人住所
            Case 2 ' Ⅰ償還払
                Z_償還払FLG = 1
                S被保険者名 = ""
                S住所 = ""
            Case 3 ' 問合せ
                S被保険者名 = ""
                S住所 = ""
        End Select


        ' Bank details are filled unless the payer code is 1 and the insurer's prefecture matches
        ' M県番号. For 委任代理人 2 or 3 they stay empty.
        If Iﾚｾﾌﾟﾄ支払機関 <> 1 OrElse _県番号 <> M県番号 Then
            Select Case Iﾚｾﾌﾟﾄ委任代理人
                Case 0 ' Ⅰ委任人
                    '預貯金
                    I預金種別 = M預金種別
                    S金融機関名 = M金融機関名
                    I金融機関種別 = M金融機関種別
                    S支店名 = M支店名
                    I支店種別 = M支店種別
                    S口座番号 = M口座番号
                    S預金者名 = M口座名義人
                    S預金者名カナ = M口座名義金額ｶﾅ
                Case 1 ' Ⅰ代理人
                    '預貯金
                    I預金種別 = M代理人預金種別
                    S金融機関名 = M代理人金融機関名
                    I金融機関種別 = M代理人金融機関種別
                    S支店名 = M代理人支店名
                    I支店種別 = M代理人支店種別
                    S口座番号 = M代理人口座番号
                    S預金者名 = M代理人口座名義人
                    S預金者名カナ = M代理人口座名義金額ｶﾅ
                Case 2 ' 償還払
                Case 3 ' 問合せ
            End Select

            '金融機関種別取得
            Select Case I金融機関種別
                ' Codes 1–4 append the institution suffix, so type 2 turns the name into "…金庫".
                ' Any other code, including 0 when nothing was filled, leaves the name as it is.
                Case 1
                    S金融機関名 = S金融機関名 & "銀行"
                Case 2
                    S金融機関名 = S金融機関名 & "金庫"
                Case 3
                    S金融機関名 = S金融機関名 & "農協"
                Case 4
                    S金融機関名 = S金融機関名 & "組合"
            End Select

            '支店種別取得
            Select Case I支店種別
                ' Branch suffix follows the same pattern: codes 1–4 append 本店, 支店, 出張所 or 代理店, and
                ' others add nothing.
                Case 1
                    S支店名 = S支店名 & "本店"
                Case 2
                    S支店名 = S支店名 & "支店"
                Case 3
                    S支店名 = S支店名 & "出張所"
                Case 4
                    S支店名 = S支店名 & "代理店"
                Case Else
            End Select

        End If

        ' The まる福 section is filled only for a positive まる福 type. Its head-of-household name is
        ' the patient's name when the applicant flag is 0, and the card's insured name otherwise.
        If Z_まる福種別 > 0 Then

            If Iまる福申請者FLG = 0 Then
                Sまる福世帯主名 = S患者名
            Else
                Sまる福世帯主名 = S等世帯主名
            End If

            ' When まる福 is not reimbursement-style, contact data comes from the card, and 委任 and
            ' bank data always come from the 委任人 master fields, whatever 委任代理人 code the claim
            ' uses.
            If Z_まる福償還払FLG = 0 Then
                Sまる福氏名 = Sまる福世帯主名
                Sまる福住所 = S等住所
                Sまる福郵便番号 = S等郵便番号
                Sまる福電話番号 = S等電話番号

                S等委任名 = M委任人名
                S等委任住所 = M委任人住所

                '預貯金
                I等預金種別 = M預金種別
                S等金融機関名 = M金融機関名
                I等金融機関種別 = M金融機関種別
                S等支店名 = M支店名

                I等支店種別 = M支店種別
                S等口座番号 = M口座番号
                S等預金者名 = M口座名義人
                S等預金者名カナ = M口座名義金額ｶﾅ

                '金融機関種別取得
                Select Case I等金融機関種別
                    Case 1
                        S等金融機関名 = S等金融機関名 & "銀行"
                    Case 2
                        S等金融機関名 = S等金融機関名 & "金庫"
                    Case 3
                        S等金融機関名 = S等金融機関名 & "農協"
                    Case 4
                        S等金融機関名 = S等金融機関名 & "組合"
                End Select

                '支店種別取得
                Select Case I等支店種別
                    Case 1
                        S等支店名 = S等支店名 & "本店"
                    Case 2
                        S等支店名 = S等支店名 & "支店"
                    Case 3
                        S等支店名 = S等支店名 & "出張所"
                    Case 4
                        S等支店名 = S等支店名 & "代理店"
                    Case Else
                End Select

            End If
        End If

        ' Reimbursement claims blank the contact fields. This comes after the まる福 copy above, so
        ' the まる福 section keeps its values.
        If Iﾚｾﾌﾟﾄ委任代理人 = 2 Then
            S等世帯主名 = ""
            S等郵便番号 = ""
            S等住所 = ""
            S等電話番号 = ""
        End If

        ' Practitioner number 1 selects M施術者登録番号. Every other value selects M登録記号番号.
        If Iﾚｾﾌﾟﾄ施術者番号 = 1 Then
            S登録番号 = M施術者登録番号
        Else
            S登録番号 = M登録記号番号
        End If

        ' Era and year are formatted with CI_jaJP, and leading zeros are trimmed so a two-digit
        ' "06" prints as "6". The month is an Integer stored as text.
        Dim S施術年号 As String = DateTime.Parse(M月度).ToString("gg", CI_jaJP)
        Dim S施術年 As String = DateTime.Parse(M月度).ToString("yy", CI_jaJP).TrimStart("0")
        Dim S施術月 As String = DateTime.Parse(M月度).Month
        Dim S施術日 As String = ""
        '施術証明記入日を設定
        Select Case F施術証明日
            ' Option 0 uses the month's last day and 1 uses Z_施術終了日. Option 2 uses the last day
            ' when 転帰 is 1 and the end day otherwise. Option 3 moves era, year and month to the
            ' next month and uses day "1". For a 30-day month, option 0 gives "30".
            Case 0
                '末日
                S施術日 = DateTime.DaysInMonth(DateTime.Parse(M月度).Year, DateTime.Parse(M月度).Month)
            Case 1
                '終了日
                S施術日 = Z_施術終了日.ToString
            Case 2

                If I転帰 = 1 Then
                    '末日
                    S施術日 = DateTime.DaysInMonth(DateTime.Parse(M月度).Year, DateTime.Parse(M月度).Month)
                Else
                    '終了日
                    S施術日 = Z_施術終了日.ToString
                End If
            Case 3
                '翌月1日
                S施術年号 = DateAdd(DateInterval.Month, +1, DateTime.Parse(M月度)).ToString("gg", CI_jaJP)
                S施術年 = DateAdd(DateInterval.Month, +1, DateTime.Parse(M月度)).ToString("yy", CI_jaJP).TrimStart("0")
                S施術月 = DateAdd(DateInterval.Month, +1, DateTime.Parse(M月度)).Month
                S施術日 = "1"
        End Select

        ' The application date follows the same four options as the certification date, driven by
        ' F申請日.
        Dim s申請年号 As String = DateTime.Parse(M月度).ToString("gg", CI_jaJP)
        Dim s申請年 As String = DateTime.Parse(M月度).ToString("yy", CI_jaJP).TrimStart("0")
        Dim s申請月 As String = DateTime.Parse(M月度).Month
        Dim s申請日 As String = ""
        Select Case F申請日
            Case 0
                s申請日 = DateTime.DaysInMonth(DateTime.Parse(M月度).Year, DateTime.Parse(M月度).Month)
            Case 1
                '施術終了日
                s申請日 = Z_施術終了日.ToString
            Case 2
                If I転帰 = 1 Then
                    s申請日 = DateTime.DaysInMonth(DateTime.Parse(M月度).Year, DateTime.Parse(M月度).Month)
                Else
                    s申請日 = Z_施術終了日.ToString
                End If
            Case 3
                s申請年号 = DateAdd(DateInterval.Month, +1, DateTime.Parse(M月度)).ToString("gg", CI_jaJP)
                s申請年 = DateAdd(DateInterval.Month, +1, DateTime.Parse(M月度)).ToString("yy", CI_jaJP).TrimStart("0")
                s申請月 = DateAdd(DateInterval.Month, +1, DateTime.Parse(M月度)).Month
                s申請日 = "1"
        End Select

        ' The 委任 date uses the same four options, driven by F委任日. It also feeds the まる福 委任 date
        ' columns 99–102.
        Dim s委任年号 As String = DateTime.Parse(M月度).ToString("gg", CI_jaJP)
        Dim s委任年 As String = DateTime.Parse(M月度).ToString("yy", CI_jaJP).TrimStart("0")
        Dim s委任月 As String = DateTime.Parse(M月度).Month
        Dim s委任日 As String
        s委任日 = ""
        Select Case F委任日
            Case 0
                s委任日 = DateTime.DaysInMonth(DateTime.Parse(M月度).Year, DateTime.Parse(M月度).Month)
            Case 1
                '施術終了日
                s委任日 = Z_施術終了日.ToString
            Case 2
                If I転帰 = 1 Then
                    s委任日 = DateTime.DaysInMonth(DateTime.Parse(M月度).Year, DateTime.Parse(M月度).Month)
                Else
                    s委任日 = Z_施術終了日.ToString
                End If
            Case 3
                s委任年号 = DateAdd(DateInterval.Month, +1, DateTime.Parse(M月度)).ToString("gg", CI_jaJP)
                s委任年 = DateAdd(DateInterval.Month, +1, DateTime.Parse(M月度)).ToString("yy", CI_jaJP).TrimStart("0")
                s委任月 = DateAdd(DateInterval.Month, +1, DateTime.Parse(M月度)).Month
                s委任日 = "1"
        End Select

        'Ｃ）施術所所属
        ' 施術所所属の欄について
        '   療養費請求書（兼状況書）裏面施術所所属「（1）施術者が」にチェックし
        '   施術を行った者の記号番号を印字。
        '　 記号番号は施術年月日現在に於ての登録記号番号
        'Ｄ）施術者記号番号
        ' 施術者記号番号の欄について
        '   往療料の航送において全員記号番号を印字しているときは登録記号番号
        '   施術者個別で按分するレセプトについては、施術者記号番号に個別で印字する。

        Dim S機関CD As String
        ' The institution code starts from the massage or acupuncture master code. For applicant
        ' flags up to 3 with an insurer outside M県番号, it is replaced when the prefecture matches
        ' one of the two configured outside-prefecture numbers. Other prefectures keep the
        ' default.
        If Z_施術別 = 0 Then
            S機関CD = M機関CD_マ
        Else
            S機関CD = M機関CD_鍼
        End If
        If I申請者FLG <= 3 Then
            If _県番号 <> M県番号 Then
                If _県番号 = M機関県外_県番号1 Then
                    S機関CD = M機関県外_機関CD1
                ElseIf _県番号 = M機関県外_県番号2 Then
                    S機関CD = M機関県外_機関CD2
                End If
            End If
        End If

        ' A day of "0", e.g. from an end day of 0, prints blank instead of 0.
        drP(48) = S施術年号
        drP(49) = S施術年
        drP(50) = S施術月
        drP(51) = IIf(S施術日 = "0", "", S施術日)
        drP(52) = s申請年号
        drP(53) = s申請年
        drP(54) = s申請月
        drP(55) = IIf(s申請日 = "0", "", s申請日)
        ' Reimbursement claims (code 2) print no 委任 date at all.
        drP(56) = IIf(Iﾚｾﾌﾟﾄ委任代理人 = 2, "", s委任年号)
        drP(57) = IIf(Iﾚｾﾌﾟﾄ委任代理人 = 2, "", s委任年)
        drP(58) = IIf(Iﾚｾﾌﾟﾄ委任代理人 = 2, "", s委任月)
        drP(59) = IIf(Iﾚｾﾌﾟﾄ委任代理人 = 2, "", IIf(s委任日 = "0", "", s委任日))
        drP(60) = S等郵便番号 ' 連絡先郵便番号
        drP(61) = S等住所 ' 連絡先住所
        drP(62) = S等世帯主名 ' 連絡先氏名
        drP(63) = S等電話番号 ' 連絡先電話番号
        drP(64) = S住所 ' 患者欄住所
        drP(65) = S被保険者名 ' 患者欄氏名
        drP(69) = S委任名
        drP(70) = S委任郵便番号
        drP(71) = S委任住所
        drP(72) = S機関CD    '機関個別記号
        drP(73) = M施術所名
        drP(74) = M施術者名
        drP(75) = M登録記号番号
        drP(76) = S登録番号
        drP(77) = M施術所郵便番号
        drP(78) = M施術所住所
        drP(79) = M施術所電話番号
        drP(80) = M施術所FAX番号
        drP(81) = M保健所登録区分
        drP(82) = I預金種別
        drP(83) = S金融機関名
        drP(84) = I金融機関種別
        drP(85) = S支店名
        drP(86) = I支店種別
        drP(87) = S口座番号
        drP(88) = S預金者名
        drP(89) = S預金者名カナ
        drP(90) = I等預金種別
        drP(91) = S等金融機関名
        drP(92) = I等金融機関種別
        drP(93) = S等支店名
        drP(94) = I等支店種別
        drP(95) = S等口座番号
        drP(96) = S等預金者名
        drP(97) = S等預金者名カナ
        drP(98) = Sまる福世帯主名
        ' The まる福 委任 date is printed only when まる福 is not reimbursement-style.
        drP(99) = IIf(Z_まる福償還払FLG = 0, s委任年号, "")
        drP(100) = IIf(Z_まる福償還払FLG = 0, s委任年, "")
        drP(101) = IIf(Z_まる福償還払FLG = 0, s委任月, "")
        drP(102) = IIf(Z_まる福償還払FLG = 0, IIf(s委任日 = "0", "", s委任日), "")

        '◎
        drP(103) = Sまる福郵便番号
        drP(104) = Sまる福住所
        drP(105) = Sまる福氏名
        drP(106) = Sまる福電話番号
        drP(107) = S等委任名
        drP(108) = S等委任住所
        drP(109) = _県番号
        drP(110) = 1
        drP(111) = Iﾚｾﾌﾟﾄ委任代理人
        drP(112) = Ch申請欄氏名FLG
        drP(113) = Ch委任欄氏名FLG
        drP(114) = Ch施術欄氏名FLG
        drP(115) = Cf申請欄氏名FLG
        drP(116) = Cf委任欄氏名FLG
        drP(117) = Cf施術欄氏名FLG

        ' The patient row is added here whatever the earlier queries returned.
        repDataSet.tblレセプト患者.Rows.Add(drP)

        '委任者受診日 
        Dim 委任者受診日 As String = ""
        ' Each of practitioners 1–9 with a non-empty day list adds one line. The last character of
        ' the stored list is dropped before "日" is appended, so "3,10," gives "…：3,10日". Lines are
        ' passed through 改行調整 and joined with CRLF.
        For i As Integer = 1 To 9
            If Not String.IsNullOrEmpty(Z_従事施術日(i)) Then
                Dim S従事者受診日 As String = M従事施術者名(i) & "：" & Z_従事施術日(i).Substring(0, Z_従事施術日(i).Length - 1) & "日"
                Dim _str As String = VBStrings.改行調整(S従事者受診日)
                委任者受診日 = 委任者受診日 & _str & vbCrLf
            End If
        Next

        Dim S同意要加療期間_自 As String = ""
        Dim S同意要加療期間_至 As String = ""
        Dim S中断期間 As String = ""
        ' Unlike the patient row, the condition row is added only when this query returns a row.
        drP = repDataSet.tblレセプト傷病.NewRow
        Cmd.CommandText = "SELECT * FROM [Q_連続印刷（tblレセプト傷病）] WHERE (患者ID='" & Replace(z患者ID, "'", "''") & "')"
        Rdr = Cmd.ExecuteReader
        If Rdr.HasRows Then
            Rdr.Read()

            ' 傷病名
            Dim S傷病名 As String = ""
            ' The "その他" text is joined with "、" only when both parts are non-empty. Columns 1 and
            ' 44 receive the same joined text.
            S傷病名 = Rdr("傷病名").ToString
            If Not String.IsNullOrEmpty(Rdr("傷病名（その他）").ToString) Then
                If Not String.IsNullOrEmpty(S傷病名) Then S傷病名 = S傷病名 & "、"
                S傷病名 = S傷病名 & Rdr("傷病名（その他）").ToString
            End If
            Dim S傷病名上限 As String = S傷病名

            '初療年月日
            Dim S初療年号 As String = ""
            ' These parts are formatted as raw values, so for a numeric field the "#" picture
            ' applies and 0 prints as two spaces, while 5 prints as " 5".
            S初療年号 = Rdr("初療年月日（年号）").ToString & String.Format("{0,2:#}", Rdr("初療年月日（年）")) & "年"
            S初療年号 = S初療年号 & String.Format("{0,2:#}", Rdr("初療年月日（月）")) & "月"
            S初療年号 = S初療年号 & String.Format("{0,2:#}", Rdr("初療年月日（日）")) & "日"

            '医師同意の年月日
            Dim S同意年号 As String = ""
            Dim S同意 As String = ""
            ' Era and date are kept in separate columns. Both stay empty when the year is "0".
            If Rdr("同意年月日（年）").ToString <> "0" Then
                S同意年号 = Rdr("同意年月日（年号）").ToString
                S同意 = String.Format("{0,2:#}", Rdr("同意年月日（年）").ToString) & "年"
                S同意 = S同意 & String.Format("{0,2:#}", Rdr("同意年月日（月）").ToString) & "月"
                S同意 = S同意 & String.Format("{0,2:#}", Rdr("同意年月日（日）").ToString) & "日"
            End If

            '同意要加療期間_自
            Dim S要加療期間_自 As String = ""
            ' S同意要加療期間_自 is captured before the day is appended, so column 42 shows year and month
            ' only, while column 40 includes the day.
            If Rdr("同意要加療期間_自（年）").ToString <> "0" Then
                S要加療期間_自 = Rdr("同意要加療期間_自（年号）").ToString & " " & String.Format("{0,2:#}", Rdr("同意要加療期間_自（年）").ToString) & "年"
                S要加療期間_自 = S要加療期間_自 & String.Format("{0,2:#}", Rdr("同意要加療期間_自（月）").ToString) & "月"
                S同意要加療期間_自 = S要加療期間_自
                S要加療期間_自 = S要加療期間_自 & String.Format("{0,2:#}", Rdr("同意要加療期間_自（日）").ToString) & "日"
            End If

            '同意要加療期間_至
            Dim S要加療期間_至 As String = ""
            If Rdr("同意要加療期間_至（年）").ToString <> "0" Then    '（年号）0 は不適切！！
                S要加療期間_至 = Rdr("同意要加療期間_至（年号）").ToString & " " & String.Format("{0,2:#}", Rdr("同意要加療期間_至（年）").ToString) & "年"
                S要加療期間_至 = S要加療期間_至 & String.Format("{0,2:#}", Rdr("同意要加療期間_至（月）").ToString) & "月"
                S同意要加療期間_至 = S要加療期間_至
                S要加療期間_至 = S要加療期間_至 & String.Format("{0,2:#}", Rdr("同意要加療期間_至（日）").ToString) & "日"
            End If

            '中断期間
            If Rdr("同意期間の指定FLG") = 1 Then

                ' The interruption text is built only when the flag is 1. It has no era, and its
                ' "～" and line break are always added, even when both years are "0".
                If Rdr("同意要加療期間_自（年）").ToString <> "0" Then    '（年号）0 は不適切！！
                    S中断期間 = String.Format("{0,2:#}", Rdr("同意要加療期間_自（年）").ToString) & "年"
                    S中断期間 = S中断期間 & String.Format("{0,2:#}", Rdr("同意要加療期間_自（月）").ToString) & "月"
                    S中断期間 = S中断期間 & String.Format("{0,2:#}", Rdr("同意要加療期間_自（日）").ToString) & "日"
                End If

                S中断期間 = S中断期間 & "～" & vbCrLf
                If Rdr("同意要加療期間_至（年）").ToString <> "0" Then
                    S中断期間 = S中断期間 & String.Format("{0,2:#}", Rdr("同意要加療期間_至（年）").ToString) & "年"
                    S中断期間 = S中断期間 & String.Format("{0,2:#}", Rdr("同意要加療期間_至（月）").ToString) & "月"
                    S中断期間 = S中断期間 & String.Format("{0,2:#}", Rdr("同意要加療期間_至（日）").ToString) & "日"
                End If
            End If

            Dim s施術経過所見 As String = "" '及び状態記入
            Dim modified特例療養費請求_施術経過所見 As String = ""
            '施術経過所見を変数に
            If M月度 > "2024/09/01" AndAlso Z_施術別 = 1 Then
                ' The month and the fixed string are compared as text, so this relies on both
                ' using the same yyyy/MM/dd layout. For later acupuncture months, a technique line
                ' is added for any 鍼-only or 灸-only day counted in the grid loop.
                If F_鍼FLG > 0 Then s施術経過所見 = "１術：はり" & vbCrLf
                If F_灸FLG > 0 Then s施術経過所見 = s施術経過所見 & "１術：きゅう" & vbCrLf
            End If
            s施術経過所見 = s施術経過所見 & Trim(Rdr("ﾚｾﾌﾟﾄ摘要").ToString)
            ' "★★" splits the remarks. Column 15 gets the text before the first marker and column
            ' 14 the full text with every marker removed, so "A★★B" gives "A" and "AB". InStr is
            ' 1-based and Substring 0-based, hence the -1.
            If InStr(s施術経過所見, "★★") = 0 Then
                modified特例療養費請求_施術経過所見 = s施術経過所見
            Else
                modified特例療養費請求_施術経過所見 = s施術経過所見.Substring(0, InStr(s施術経過所見, "★★") - 1)
                s施術経過所見 = Replace(s施術経過所見, "★★", "")
            End If

            ' Columns 2–7 are 0/1 flags found by substring search in 傷病名 only, accepting both 頸
            ' and 頚 spellings where they are listed.
            drP(0) = z患者ID    ' 患者ID
            drP(1) = S傷病名    ' 傷病名
            ' 神経痛
            drP(2) = IIf(Rdr("傷病名").ToString.Contains("神経痛"), 1, 0)

            ' リウマチ
            drP(3) = IIf(Rdr("傷病名").ToString.Contains("リウマチ"), 1, 0)

            ' 頸腕症候群
            drP(4) = IIf((Rdr("傷病名").ToString.Contains("頸腕症候群") OrElse Rdr("傷病名").ToString.Contains("頚腕症候群")), 1, 0)

            ' 五十肩
            drP(5) = IIf(Rdr("傷病名").ToString.Contains("五十肩"), 1, 0)

            ' 腰痛症
            drP(6) = IIf(Rdr("傷病名").ToString.Contains("腰痛症"), 1, 0)

            ' 頸椎捻挫後遺症
            drP(7) = IIf((Rdr("傷病名").ToString.Contains("頸椎捻挫後遺症") OrElse Rdr("傷病名").ToString.Contains("頚椎捻挫後遺症")), 1, 0)

            ' Columns 8 and 9 are set only when extra text exists. Otherwise they keep the row
            ' defaults.
            If Not String.IsNullOrEmpty(Rdr("傷病名（その他）").ToString) Then
                ' その他傷病名
                drP(8) = 1

                ' その他傷病名出力
                drP(9) = Rdr("傷病名（その他）").ToString
            End If
            drP(10) = Rdr("主要症状").ToString    ' 主訴
            drP(11) = Rdr("業務上外第三者") ' 業務上フラグ
            drP(12) = Rdr("業務上その他").ToString   ' 業務上その他
            drP(13) = Rdr("発病原因及びその経過").ToString   ' 業務上経過その他
            drP(14) = s施術経過所見

            drP(15) = modified特例療養費請求_施術経過所見 '特例用　施術経過所見から★★より前を抽出
            drP(16) = 委任者受診日    ' 委任者受診日
            drP(17) = Rdr("既往症").ToString ' 既往症

            drP(18) = Rdr("症状").ToString
            drP(19) = Rdr("経過等1").ToString
            drP(20) = Rdr("経過等2").ToString
            drP(21) = Rdr("施術録備考").ToString
            drP(22) = Rdr("施術経過所見").ToString
            drP(23) = Rdr("発病年月日（年号）").ToString    ' 発病年月日（年号）
            drP(24) = Rdr("発病年月日（年）").ToString        ' 発病年月日（年）
            drP(25) = Rdr("発病年月日（月）").ToString        ' 発病年月日（月）
            drP(26) = Rdr("発病年月日（日）").ToString        ' 発病年月日（日）
            drP(27) = S初療年号 ' 初療年月日
            drP(28) = Rdr("初療年月日（年号）")    ' 初療年月日（年号）
            drP(29) = Rdr("初療年月日（年）")        ' 初療年月日（年）
            drP(30) = Rdr("初療年月日（月）")        ' 初療年月日（月）
            drP(31) = Rdr("初療年月日（日）")        ' 初療年月日（日）
            drP(32) = I転帰
            drP(33) = Rdr("同意区別")              ' 同意区分
            drP(34) = Rdr("同意医師名").ToString               ' 同意医師名
            drP(35) = Rdr("同意医師ｶﾅ").ToString
            drP(36) = Rdr("同意病院名").ToString    ' 同意病院名
            drP(37) = Rdr("同意所在地").ToString    ' 同意所在地
            drP(38) = S同意年号 ' 同意年月日（年号）
            drP(39) = S同意    ' 同意年月日
            drP(40) = S要加療期間_自 ' 同意要加療期間_自
            drP(41) = S要加療期間_至 ' 同意要加療期間_至
            drP(42) = S同意要加療期間_自 & " ～ " & S同意要加療期間_至 '要加療期間(自／至
            drP(43) = S中断期間 ' 中断期間
            drP(44) = S傷病名上限
            drP(45) = Rdr("施術報告書交付FLG")    ' 施術報告書交付FLG
            ' The era and year of the previous issue go blank when its year is "0". The month
            ' column checks its own value.
            drP(46) = IIf(Rdr("前回交付日（年）").ToString = "0", "", Rdr("前回交付日（年号）").ToString) ' 前回交付日（年号）
            drP(47) = IIf(Rdr("前回交付日（年）").ToString = "0", "", Rdr("前回交付日（年）").ToString) ' 前回交付日（年）
            drP(48) = IIf(Rdr("前回交付日（月）").ToString = "0", "", Rdr("前回交付日（月）").ToString) ' 前回交付日（月）
            repDataSet.tblレセプト傷病.Rows.Add(drP)
        End If
        Rdr.Close()


        '施術年月データ作成
        drP = repDataSet.tblレセプト施術.NewRow
        ' Option 0 gives "1" and option 1 gives Z_施術開始日. Option 2 gives the first-treatment day,
        ' or "1" when the first treatment was not in this month. Any other option leaves the start
        ' day empty.
        Dim S施術開始日 As String = ""
        '施術開始日を設定
        Select Case F施術開始日
            Case 0
                S施術開始日 = "1" '1日
            Case 1
                '施術開始日
                S施術開始日 = Z_施術開始日.ToString
            Case 2
                '初検年月日
                If Z_初療日 = 0 Then
                    S施術開始日 = "1"
                Else
                    S施術開始日 = Z_初療日
                End If
        End Select

        ' The end day uses the same rules as options 0–2 of the certification date. There is no
        ' next-month option.
        Dim S施術終了日 As String = ""
        ' 施術終了日を設定
        Select Case F施術終了日
            Case 0
                '末日
                S施術終了日 = DateTime.DaysInMonth(DateTime.Parse(M月度).Year, DateTime.Parse(M月度).Month)
            Case 1
                '施術終了日
                S施術終了日 = Z_施術終了日.ToString
            Case 2
                If I転帰 = 1 Then
                    '末日
                    S施術終了日 = DateTime.DaysInMonth(DateTime.Parse(M月度).Year, DateTime.Parse(M月度).Month)
                Else
                    '終了日
                    S施術終了日 = Z_施術終了日.ToString
                End If
        End Select


        drP(0) = z患者ID    ' 患者ID
        ' With zero treatment days, all five date columns print blank.
        drP(1) = IIf(Z_施術日数 = 0, "", DateTime.Parse(M月度).ToString("gg", CI_jaJP)) ' 施術年号
        drP(2) = IIf(Z_施術日数 = 0, "", DateTime.Parse(M月度).ToString("yy", CI_jaJP).TrimStart("0")) ' 施術年
        drP(3) = IIf(Z_施術日数 = 0, "", DateTime.Parse(M月度).Month) ' 施術月
        drP(4) = IIf(Z_施術日数 = 0, "", S施術開始日)    ' 施術開始日
        drP(5) = IIf(Z_施術日数 = 0, "", S施術終了日)    ' 施術終了日
        ' The first-visit flag printed here comes from Z_初療日 being non-zero, not from the Z_初検料FLG
        ' value read earlier.
        drP(6) = IIf(Z_初療日 = 0, 0, 1) ' 初検料FLG
        drP(7) = Iレセプト回数    ' レセプト回数
        drP(8) = Z_施術日数    ' 実日数
        drP(9) = Z_施術報告書交付料    ' 施術報告書料
        drP(10) = Z_施術総金額    ' 施術総金額
        drP(11) = Z_一部負担金    ' 一部負担金
        drP(12) = Z_まる福負担金    ' まる福負担金
        drP(13) = Z_自己負担金    ' 自己負担額
        ' Column 14 is 1 only for 委任代理人 code 2.
        drP(14) = IIf(Iﾚｾﾌﾟﾄ委任代理人 = 2, 1, 0)
        drP(15) = F_マッサージFLG  ' マッサージチェック
        drP(16) = F_変形徒手FLG    ' 変形徒手チェック
        drP(17) = F_温罨法FLG    ' 温罨法チェック
        drP(18) = Z_鍼灸    ' 鍼灸チェック
        drP(19) = F_鍼FLG    ' 鍼チェック
        drP(20) = F_灸FLG    ' 灸チェック
        drP(21) = F_電療FLG    ' 電療チェック
        drP(22) = F_電気鍼FLG    ' 電気鍼チェック
        drP(23) = F_電気温灸器FLG    ' 電気温灸器チェック
        drP(24) = F_電気光線器具FLG    ' 電気光線器具
        drP(25) = I往療種別
        drP(26) = D施術所距離
        drP(27) = S領収書年号    ' 領収書年号
        drP(28) = S領収書年    ' 領収書年
        drP(29) = S領収書月    ' 領収書月
        drP(30) = S領収書日    ' 領収書日
        repDataSet.tblレセプト施術.Rows.Add(drP)

        '人体図データ
        drP = repDataSet.tblレセプト人体図.NewRow
        ' The body chart comes from a single row of 0/1 region flags for the patient.
        Cmd.CommandText = "SELECT * FROM [E_患者シート（人体図）] WHERE (患者ID='" & Replace(z患者ID, "'", "''") & "')"
        Rdr = Cmd.ExecuteReader
        If Rdr.HasRows Then
            Rdr.Read()

            Dim s施術部位 As String = ""
            ' The fourteen regions are folded into five limb groups. The trailing "、" is removed
            ' and a label added, so 前体幹 and 後右足 give "施術部位：躰幹、右下肢". With no region set, the text
            ' stays empty.
            If Rdr("前体幹") = 1 OrElse Rdr("後首") = 1 OrElse Rdr("後体幹") = 1 OrElse Rdr("後腰") = 1 Then
                s施術部位 = "躰幹、"
            End If
            If Rdr("前右腕") = 1 OrElse Rdr("後右肩") = 1 OrElse Rdr("後右腕") = 1 Then
                s施術部位 = s施術部位 & "右上肢、"
            End If
            If Rdr("前左腕") = 1 OrElse Rdr("後左肩") = 1 OrElse Rdr("後左腕") = 1 Then
                s施術部位 = s施術部位 & "左上肢、"
            End If
            If Rdr("前右足") = 1 Or Rdr("後右足") = 1 Then
                s施術部位 = s施術部位 & "右下肢、"
            End If
            If Rdr("前左足") = 1 Or Rdr("後左足") = 1 Then
                s施術部位 = s施術部位 & "左下肢、"
            End If
            If Not String.IsNullOrEmpty(s施術部位) Then
                s施術部位 = "施術部位：" & Mid(s施術部位, 1, s施術部位.Length - 1)
            End If

            Dim S施術部位2 As String = ""
            ' The second region set is listed one region per line under a "(部位2)" header. It stays
            ' empty when no region is set.
            If Rdr("前体幹2") = 1 Then S施術部位2 = "前体幹" & vbCrLf
            If Rdr("後首2") = 1 Then S施術部位2 = S施術部位2 & "後首" & vbCrLf
            If Rdr("後体幹2") = 1 Then S施術部位2 = S施術部位2 & "後体幹" & vbCrLf
            If Rdr("後腰2") = 1 Then S施術部位2 = S施術部位2 & "後腰" & vbCrLf
            If Rdr("前右腕2") = 1 Then S施術部位2 = S施術部位2 & "前右腕" & vbCrLf
            If Rdr("後右肩2") = 1 Then S施術部位2 = S施術部位2 & "後右肩" & vbCrLf
            If Rdr("後右腕2") = 1 Then S施術部位2 = S施術部位2 & "後右腕" & vbCrLf
            If Rdr("前左腕2") = 1 Then S施術部位2 = S施術部位2 & "前左腕" & vbCrLf
            If Rdr("後左肩2") = 1 Then S施術部位2 = S施術部位2 & "後左肩" & vbCrLf
            If Rdr("後左腕2") = 1 Then S施術部位2 = S施術部位2 & "後左腕" & vbCrLf
            If Rdr("前右足2") = 1 Then S施術部位2 = S施術部位2 & "前右足" & vbCrLf
            If Rdr("後右足2") = 1 Then S施術部位2 = S施術部位2 & "後右足" & vbCrLf
            If Rdr("前左足2") = 1 Then S施術部位2 = S施術部位2 & "前左足" & vbCrLf
            If Rdr("後左足2") = 1 Then S施術部位2 = S施術部位2 & "後左足" & vbCrLf
            If Not String.IsNullOrEmpty(S施術部位2) Then S施術部位2 = "(部位2)" & vbCrLf & S施術部位2

            drP(0) = z患者ID
            drP(1) = Rdr("前右腕")
            drP(2) = Rdr("前右足")
            drP(3) = Rdr("前体幹")
            drP(4) = Rdr("前左腕")
            drP(5) = Rdr("前左足")
            drP(6) = Rdr("後右肩")
            drP(7) = Rdr("後右腕")
            drP(8) = Rdr("後右足")
            drP(9) = Rdr("後首")
            drP(10) = Rdr("後体幹")
            drP(11) = Rdr("後腰")
            drP(12) = Rdr("後左肩")
            drP(13) = Rdr("後左腕")
            drP(14) = Rdr("後左足")
            drP(15) = s施術部位
            drP(16) = Rdr("前右腕2")
            drP(17) = Rdr("前右足2")
            drP(18) = Rdr("前体幹2")
            drP(19) = Rdr("前左腕2")
            drP(20) = Rdr("前左足2")
            drP(21) = Rdr("後右肩2")
            drP(22) = Rdr("後右腕2")
            drP(23) = Rdr("後右足2")
            drP(24) = Rdr("後首2")
            drP(25) = Rdr("後体幹2")
            drP(26) = Rdr("後腰2")
            drP(27) = Rdr("後左肩2")
            drP(28) = Rdr("後左腕2")
            drP(29) = Rdr("後左足2")
            drP(30) = S施術部位2
            drP(31) = Rdr("変形徒手（右上肢）")
            drP(32) = Rdr("変形徒手（左上肢）")
            drP(33) = Rdr("変形徒手（右下肢）")
            drP(34) = Rdr("変形徒手（左下肢）")


        End If
        Rdr.Close()
        ' The body-chart row is added even when the query returns nothing, leaving only its
        ' defaults.
        repDataSet.tblレセプト人体図.Rows.Add(drP)

    End Sub
#End Region

#Region "施術報告書データ作成"
    ''' <summary>
    ''' An empty ID selects every patient with 連続発行FLG=1, otherwise only that patient. Each returned
    ''' row adds one report row.
    ''' </summary>
    Sub 施術報告書データ作成(ByVal z患者ID As String)
        Dim WHERE文字 As String = ""
        If Not String.IsNullOrEmpty(z患者ID) Then
            WHERE文字 = " WHERE (患者ID='" & Replace(z患者ID, "'", "''") & "')"
        Else
            WHERE文字 = "WHERE (連続発行FLG=1) "
        End If

        Cmd.CommandText = "SELECT * FROM [Q_連続印刷（tbl施術報告書）]" & WHERE文字
        Rdr = Cmd.ExecuteReader
        Do While Rdr.Read

            Dim dr施 As DataRow = repDataSet.tbl施術報告書.NewRow

            Dim S施術報告書の生年月日 As String = ""
            ' Same birth-date layout as the claim: width 2 per part, or a blank template when the
            ' year is "0".
            If Rdr("生年月日（年）").ToString <> "0" Then
                S施術報告書の生年月日 = S施術報告書の生年月日 & String.Format("{0,2:#}", Rdr("生年月日（年）").ToString) & "年 "
                S施術報告書の生年月日 = S施術報告書の生年月日 & String.Format("{0,2:#}", Rdr("生年月日（月）").ToString) & "月 "
                S施術報告書の生年月日 = S施術報告書の生年月日 & String.Format("{0,2:#}", Rdr("生年月日（日）").ToString) & "日生"
            Else
                S施術報告書の生年月日 = "  年   月   日生"
            End If

            dr施(0) = Rdr("患者ID").ToString
            dr施(1) = Rdr("患者名").ToString
            dr施(2) = Rdr("ﾌﾘｶﾞﾅ").ToString
            dr施(3) = Rdr("生年月日（年号）")
            dr施(4) = S施術報告書の生年月日
            dr施(5) = Rdr("住所").ToString
            dr施(6) = Rdr("同意医師名").ToString
            dr施(7) = Rdr("同意病院名").ToString

            Dim S施術報告書の内容 As String = ""
            ' Each section is added with its heading only when its text is non-empty, and each
            ' ends with a blank line.
            If Not String.IsNullOrEmpty(Rdr("施術報告書（傷病名）").ToString) Then
                S施術報告書の内容 = "＜傷病名＞ " & Rdr("施術報告書（傷病名）").ToString & vbCrLf & vbCrLf
            End If
            If Not String.IsNullOrEmpty(Rdr("施術報告書（内容）").ToString) Then
                S施術報告書の内容 = S施術報告書の内容 & "＜施術の内容＞ " & vbCrLf & Rdr("施術報告書（内容）").ToString & vbCrLf & vbCrLf
            End If

            dr施(8) = S施術報告書の内容
            dr施(9) = Rdr("施術報告書（平均）").ToString
            dr施(10) = Rdr("施術報告書（経過）").ToString
            dr施(11) = Rdr("施術報告書（特記）").ToString
            dr施(12) = Rdr("交付日（年号）").ToString
            dr施(13) = Rdr("交付日（年）").ToString
            dr施(14) = Rdr("交付日（月）").ToString
            dr施(15) = Rdr("交付日（日）").ToString
            ' Clinic columns come from the shared master fields. The acupuncture institution code
            ' is used for every report.
            dr施(16) = M機関CD_鍼 ' 保険医療機関コード
            dr施(17) = M施術所名
            dr施(18) = M施術者名
            dr施(19) = M施術者会員番号
            dr施(20) = M施術所郵便番号
            dr施(21) = M施術所住所
            dr施(22) = M施術所電話番号
            dr施(23) = M施術所FAX番号

            repDataSet.tbl施術報告書.Rows.Add(dr施)

        Loop
        Rdr.Close()

    End Sub

#End Region

#Region "部位判定"


#End Region

#Region "状態記入書データ作成"

    ''' <summary>
    ''' Builds condition-form rows for patients whose first treatment was at least about a year
    ''' before the billing month and who had 16 or more treatment days. The ID filter works like
    ''' 施術報告書データ作成 but is appended with AND.
    ''' </summary>
    Sub 状態記入書データ作成(ByVal z患者ID As String)

        Dim WHERE文字 As String = ""
        If Not String.IsNullOrEmpty(z患者ID) Then
            WHERE文字 = "AND (患者ID='" & Replace(z患者ID, "'", "''") & "') "
        Else
            WHERE文字 = "AND (連続発行FLG=1) "
        End If

        ' The cutoff is one year before M月度. 評価日 is eleven months before, minus one day. When M月度
        ' is the 1st of a month, the second query's window is the whole calendar month twelve
        ' months earlier.
        Dim S初療年月日 As Date = DateTime.Parse(M月度).AddYears(-1)
        Dim S評価日 As Date = DateTime.Parse(M月度).AddMonths(-11)
        S評価日 = S評価日.AddDays(-1)
        ' Patients first treated before the cutoff qualify when the 31 day values sum to at least
        ' 16.
        Cmd.CommandText = "SELECT * FROM [Q_連続印刷（状態記入書）] WHERE (初療年月日<#" & S初療年月日 & "#)" & WHERE文字 & "AND (A1+A2+A3+A4+A5+A6+A7+A8+A9+A10+A11+A12+A13+A14+A15+A16+A17+A18+A19+A20+A21+A22+A23+A24+A25+A26+A27+A28+A29+A30+A31)>=16"
        Rdr = Cmd.ExecuteReader
        Do While Rdr.Read = True
            状態記入書()
        Loop
        Rdr.Close()

        ' Patients first treated inside the window are counted per day instead, as shown below.
        Cmd.CommandText = "SELECT * FROM [Q_連続印刷（状態記入書）] WHERE (初療年月日 BETWEEN #" & S初療年月日 & "# AND #" & S評価日 & "#)" & WHERE文字
        Rdr = Cmd.ExecuteReader
        Do While Rdr.Read = True
            Dim Ii As Integer = 0
            ' Only days from the first-treatment day to 31 with a positive value are counted. A
            ' first treatment on day 10 with every later day set gives 22, which qualifies.
            For i As Integer = Rdr("初療日") To 31
                If Rdr("A" & i.ToString) > 0 Then Ii += 1
            Next
            If Ii >= 16 Then 状態記入書()
        Loop
        Rdr.Close()

    End Sub

    ''' <summary>
    ''' Reads the row the caller's loop has just positioned on the shared Rdr and adds one
    ''' condition-form row. It must only be called between Read and Close.
    ''' </summary>
    Private Sub 状態記入書()

        Dim dr状 As DataRow = repDataSet.tbl状態記入書.NewRow

        dr状(0) = Rdr("患者ID").ToString
        '評価日
        dr状(1) = Rdr("評価日（年号）").ToString
        ' Zero parts of the evaluation date print blank.
        dr状(2) = IIf(Rdr("評価日（年）") = 0, "", Rdr("評価日（年）"))
        dr状(3) = IIf(Rdr("評価日（月）") = 0, "", Rdr("評価日（月）"))
        dr状(4) = IIf(Rdr("評価日（日）") = 0, "", Rdr("評価日（日）"))


        '症状
        dr状(5) = Rdr("症状（筋麻痺）")
        dr状(6) = Rdr("症状（関節拘縮）")
        ' The "その他" check is 1 whenever any other-symptom text is present.
        dr状(7) = IIf(Not String.IsNullOrEmpty(Rdr("症状（その他）").ToString), 1, 0)
        dr状(8) = Rdr("症状（その他）").ToString


        '基本動作
        dr状(9) = Rdr("基本動作（寝返り）")
        dr状(10) = Rdr("基本動作（起き上がり）")
        dr状(11) = Rdr("基本動作（座位）")
        dr状(12) = Rdr("基本動作（立ち上がり）")
        dr状(13) = Rdr("基本動作（立位）")

        dr状(14) = Rdr("痛みの強さ")
        dr状(15) = Rdr("前月の評価")
        dr状(16) = Rdr("改善の変化")
        dr状(17) = Rdr("必要な理由").ToString

        Dim ch生年月日 As Date
        ' The frequency columns are filled only when the birth date parses. 状態記入書_頻回確認 receives
        ' name, birth date as yyyy/M/d and first-treatment date, then Z状態記入書頻回 is read. If its
        ' first era is empty, only the five era columns are filled, from M月度.
        If Date.TryParse(Rdr("@生年月日").ToString, ch生年月日) Then
            状態記入書_頻回確認(Rdr("患者名").ToString, ch生年月日.ToString("yyyy/M/d"), Rdr("初療年月日").ToString)
            If Not String.IsNullOrEmpty(Z状態記入書頻回(0).年号) Then
                dr状("頻回年号1") = Z状態記入書頻回(0).年号
                dr状("頻回年1") = Z状態記入書頻回(0).年
                dr状("頻回月1") = Z状態記入書頻回(0).月
                dr状("頻回年号2") = Z状態記入書頻回(1).年号
                dr状("頻回年2") = Z状態記入書頻回(1).年
                dr状("頻回月2") = Z状態記入書頻回(1).月
                dr状("頻回年号3") = Z状態記入書頻回(2).年号
                dr状("頻回年3") = Z状態記入書頻回(2).年
                dr状("頻回月3") = Z状態記入書頻回(2).月
                dr状("頻回年号4") = Z状態記入書頻回(3).年号
                dr状("頻回年4") = Z状態記入書頻回(3).年
                dr状("頻回月4") = Z状態記入書頻回(3).月
                dr状("頻回年号5") = Z状態記入書頻回(4).年号
                dr状("頻回年5") = Z状態記入書頻回(4).年
                dr状("頻回月5") = Z状態記入書頻回(4).月
            Else
                dr状("頻回年号1") = DateTime.Parse(M月度).ToString("gg", CI_jaJP)
                dr状("頻回年号2") = DateTime.Parse(M月度).ToString("gg", CI_jaJP)
                dr状("頻回年号3") = DateTime.Parse(M月度).ToString("gg", CI_jaJP)
                dr状("頻回年号4") = DateTime.Parse(M月度).ToString("gg", CI_jaJP)
                dr状("頻回年号5") = DateTime.Parse(M月度).ToString("gg", CI_jaJP)
            End If
        End If

        ' One row is added per qualifying reader row, even when the birth date did not parse.
        repDataSet.tbl状態記入書.Rows.Add(dr状)

    End Sub

#End Region

End Module
