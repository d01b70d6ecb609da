''' <summary>
''' Gathers the treatment calendar form's contents into shared module variables and a report dataset
''' for receipt printing. レセプト印刷データ作成 first resets every flag, count and detail array and clears
''' repDataSet. It then reads 施術カレンダー入力: treatment kind, body parts, burden ratio, first-treatment
''' day and the per-day entries. 往療Gd内容 must be filled beforehand, because its rows are copied into
''' Z_往療明細 and matched by name against each day's chosen 前患家名 to fill in distance, address and area.
''' After 施術明細集計 and レセプト内訳データ作成 run, one row each is added to tblレセプト患者, tblレセプト傷病 and tblレセプト施術.
''' </summary>
Module Module_施術カレンダー共有
    ''' <summary>
    ''' One visit-destination row; only 前患家名, 住所, 距離 and 特別地域 are copied into Z_往療明細 here.
    ''' </summary>
    Structure 往療内容
        Public 行 As Integer
        Public 前患家名 As String
        Public 住所 As String
        Public 距離 As Decimal
        Public 回数 As Integer
        Public 特別地域 As Integer
    End Structure
    ''' <summary>
    ''' Sixteen entries, indices 0 to 15; the copy loop indexes it by Z_往療明細's length, so that array
    ''' must not have more than 16 entries.
    ''' </summary>
    Public 往療Gd内容(15) As 往療内容
    ''' <summary>
    ''' Needs the form loaded and Cmd usable, since it reads the form's controls and runs a reader
    ''' on Cmd; everything is reset first so values from a previous patient do not carry over.
    ''' </summary>
    Public Sub レセプト印刷データ作成()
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
        Z_負担割合 = 0
        Z_まる福種別 = 0
        Z_まる福自己負担割合 = 0
        Z_まる福自己負担額 = 0
        Z_初療日 = 0
        Z_初検料FLG = 0
        Z_部位数 = 0
        Z_部位数2 = 0
        Z_肢数 = 0
        Z_鍼灸 = 0
        Z_術数 = 0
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
        Z_施術報告書交付料 = 0
        ' An empty 前患家名 marks a slot as unused, both for the later copy and for the per-day name
        ' match.
        For L As Integer = 0 To Z_往療明細.Length - 1
            With Z_往療明細(L)
                .前患家名 = ""
                .住所 = ""
                .距離 = 0
                .特別地域 = 0
            End With
        Next
        For L As Integer = 0 To Z_施術明細.Length - 1
            With Z_施術明細(L)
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
        ' Clearing first makes each call leave exactly one row per report table.
        repDataSet.Clear()
        With 施術カレンダー入力
            ' "0" takes the massage path; any other value takes the acupuncture and moxibustion
            ' path.
            If .db施術別.Text = "0" Then
                Z_施術別 = 0
                ' The massage flag is set only when the first part count is filled, and the second
                ' count is read only in that case.
                If Not String.IsNullOrEmpty(.dbマ部位数1.Text) Then
                    F_マッサージFLG = 1
                    Z_部位数 = Integer.Parse(.dbマ部位数1.Text)
                    If Not String.IsNullOrEmpty(.dbマ部位数2.Text) Then
                        Z_部位数2 = Integer.Parse(.dbマ部位数2.Text)
                    End If
                End If
                If Not String.IsNullOrEmpty(.db変肢数.Text) Then
                    F_変形徒手FLG = 1
                    Z_肢数 = Integer.Parse(.db変肢数.Text)
                End If
                If .db温罨.Text = "1" Then
                    F_温罨法FLG = 1
                ElseIf .db温罨.Text = "2" Then
                    F_温罨法FLG = 2
                End If
                ' These parse without a check, so each part field must hold an integer or
                ' Integer.Parse throws.
                Z_マ躰幹 = Integer.Parse(.db施術部位_躰幹.Text)
                Z_マ右上肢 = Integer.Parse(.db施術部位_右上肢.Text)
                Z_マ左上肢 = Integer.Parse(.db施術部位_左上肢.Text)
                Z_マ右下肢 = Integer.Parse(.db施術部位_右下肢.Text)
                Z_マ左下肢 = Integer.Parse(.db施術部位_左下肢.Text)
                Z_マ躰幹2 = Integer.Parse(.db施術部位2_躰幹.Text)
                Z_マ右上肢2 = Integer.Parse(.db施術部位2_右上肢.Text)
                Z_マ左上肢2 = Integer.Parse(.db施術部位2_左上肢.Text)
                Z_マ右下肢2 = Integer.Parse(.db施術部位2_右下肢.Text)
                Z_マ左下肢2 = Integer.Parse(.db施術部位2_左下肢.Text)
                Z_変右上肢 = Integer.Parse(.db変形部位_右上肢.Text)
                Z_変左上肢 = Integer.Parse(.db変形部位_左上肢.Text)
                Z_変右下肢 = Integer.Parse(.db変形部位_右下肢.Text)
                Z_変左下肢 = Integer.Parse(.db変形部位_左下肢.Text)
            Else
                Z_施術別 = 1
                Z_鍼灸 = Integer.Parse(.db鍼灸.Text)
                Z_施術別 = 1
                Z_鍼灸 = Integer.Parse(.db鍼灸.Text)
                ' 1 means needle only and 2 means moxa only; any other value sets both, for
                ' example 3 gives F_鍼FLG=1, F_灸FLG=1 and Z_術数=2.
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
                If .db電気針.Text = "1" Then
                    F_電気鍼FLG = 1
                End If
                If .db電気温灸器.Text = "1" Then
                    F_電気温灸器FLG = 1
                End If
                If .db電気光線器具.Text = "1" Then
                    F_電気光線器具FLG = 1
                End If
            End If
            If .db往療.Text = "1" Then
                F_往療FLG = 1
            End If
            If .Chk_初検料.Checked = True Then
                Z_初検料FLG = 1
            End If
            ' The fee is T_施術報告書交付料 only when the field is "1"; otherwise it stays at the reset
            ' value 0.
            If .db交付料.Text = "1" Then
                Z_施術報告書交付料 = T_施術報告書交付料
            End If
            ' Only 料金FLG is read from the result; if no row matches the insurance code, Z_料金FLG
            ' stays 0.
            Cmd.CommandText = "SELECT 料金FLG,料金端数処理 FROM [M_保険種別] WHERE 保険種別ｺｰﾄﾞ=" & Integer.Parse(.db保険種別.Text)
            Rdr = Cmd.ExecuteReader
            If Rdr.HasRows Then
                Rdr.Read()
                Z_料金FLG = Rdr("料金FLG")
            End If
            ' The reader is closed before Cmd is used again elsewhere.
            Rdr.Close()
            ' Codes map as 0→1, 1 or 2→3, 3 or 4→2 and 9→0; any other code keeps the reset value
            ' 0.
            If .db負担割合.Text = "0" Then
                Z_負担割合 = 1
            End If
            If .db負担割合.Text = "1" Then
                Z_負担割合 = 3
            End If
            If .db負担割合.Text = "2" Then
                Z_負担割合 = 3
            End If
            If .db負担割合.Text = "3" Then
                Z_負担割合 = 2
            End If
            If .db負担割合.Text = "4" Then
                Z_負担割合 = 2
            End If
            If .db負担割合.Text = "9" Then
                Z_負担割合 = 0
            End If
            Z_まる福種別 = .dbまる福種別.Text
            Z_まる福自己負担割合 = .dbまる福自己負担.Text
            Z_まる福自己負担額 = .dbまる福自己負担額.Text
            ' Set only when the first-treatment date falls in M月度's year and month: the 12th of
            ' the billing month gives 12, while a date in an earlier month leaves 0.
            If IsDate(.db初療日.Text) Then
                If Date.Parse(.db初療日.Text).ToString("yyyy/MM") = Date.Parse(M月度).ToString("yyyy/MM") Then
                    Z_初療日 = Date.Parse(.db初療日.Text).Day
                End If
            End If
            ' Only rows with a name are copied; the others keep their cleared values.
            For L As Integer = 0 To Z_往療明細.Length - 1
                If Not String.IsNullOrEmpty(往療Gd内容(L).前患家名) Then
                    With Z_往療明細(L)
                        .前患家名 = 往療Gd内容(L).前患家名
                        .住所 = 往療Gd内容(L).住所
                        .距離 = 往療Gd内容(L).距離
                        .特別地域 = 往療Gd内容(L).特別地域
                    End With
                End If
            Next
            ' Index L stands for day L+1, so Z_施術明細 must be at least as long as Ctrl_日.
            For L As Integer = 0 To .Ctrl_日.Length - 1
                Z_施術明細(L).日 = L + 1
                If .Ctrl_施術A(L).Checked = True Then
                    ' 施術A takes the text of the day's Ctrl_施術FLG, not a fixed 1 like 施術B and 施術C.
                    Z_施術明細(L).施術A = .Ctrl_施術FLG(L).Text
                End If
                If .Ctrl_施術B(L).Checked = True Then
                    Z_施術明細(L).施術B = 1
                End If
                If .Ctrl_施術C(L).Checked = True Then
                    Z_施術明細(L).施術C = 1
                End If
                ' Index 0 counts as no selection, so visit data is filled only when a real name is
                ' chosen.
                If .Ctrl_前患家名(L).SelectedIndex > 0 Then
                    Z_施術明細(L).前患家名 = .Ctrl_前患家名(L).Text
                    ' A blank staff number becomes 0.
                    Z_施術明細(L).施術者番号 = IIf(String.IsNullOrEmpty(.Ctrl_施術者番号(L).Text), 0, .Ctrl_施術者番号(L).Text)
                    ' The labels use full-width digits; any other text gives 0.
                    Select Case .Ctrl_訪問(L).Text
                        Case "訪１"
                            Z_施術明細(L).訪問FLG = 1
                        Case "訪２"
                            Z_施術明細(L).訪問FLG = 2
                        Case "訪３"
                            Z_施術明細(L).訪問FLG = 3
                        Case "訪４"
                            Z_施術明細(L).訪問FLG = 4
                        Case Else
                            Z_施術明細(L).訪問FLG = 0
                    End Select
                    ' The first travel row with the same name wins; with no match, distance stays
                    ' 0 and the address stays empty.
                    For K As Integer = 0 To Z_往療明細.Length - 1
                        If Z_施術明細(L).前患家名 = Z_往療明細(K).前患家名 Then
                            Z_施術明細(L).往療距離 = Z_往療明細(K).距離
                            Z_施術明細(L).往療住所 = Z_往療明細(K).住所
                            Z_施術明細(L).特別地域 = Z_往療明細(K).特別地域
                            Exit For
                        End If
                    Next
                End If
            Next
            施術明細集計(.患者ID.Text, M月度)
            レセプト内訳データ作成(.患者ID.Text)
            Dim r As DataRow = repDataSet.tblレセプト患者.NewRow
            r("患者ID") = .患者ID.Text
            r("患者名") = .lbl_患者名.Text
            r("施術種別") = Z_施術別
            r("負担割合") = Z_負担割合
            repDataSet.tblレセプト患者.Rows.Add(r)
            ' The names are joined with 、, so "A" and "B" give "A、B"; if the main name is empty,
            ' only the other name is used.
            Dim S As String = ""
            S = .db傷病名.Text
            If Not String.IsNullOrEmpty(.db傷病名他.Text) Then
                If Not String.IsNullOrEmpty(S) Then
                    S &= "、"
                End If
                S &= .db傷病名他.Text
            End If
            r = repDataSet.tblレセプト傷病.NewRow
            r("患者ID") = .患者ID.Text
            r("傷病名") = S
            ' Each flag is 1 when the main name contains the keyword. Types 3 and 6 accept both
            ' the 頸 and 頚 spellings, and db傷病名他 is not searched.
            r("傷病種別1") = IIf(.db傷病名.Text.Contains("神経痛"), 1, 0)
            r("傷病種別2") = IIf(.db傷病名.Text.Contains("リウマチ"), 1, 0)
            r("傷病種別3") = IIf(.db傷病名.Text.Contains("頸腕症候群") OrElse .db傷病名.Text.Contains("頚腕症候群"), 1, 0)
            r("傷病種別4") = IIf(.db傷病名.Text.Contains("五十肩"), 1, 0)
            r("傷病種別5") = IIf(.db傷病名.Text.Contains("腰痛症"), 1, 0)
            r("傷病種別6") = IIf(.db傷病名.Text.Contains("頸椎捻挫後遺症") OrElse .db傷病名.Text.Contains("頚椎捻挫後遺症"), 1, 0)
            ' Free-text other names go to slot 7; otherwise 傷病種別7 and 傷病種別名7 are left unset.
            If Not String.IsNullOrEmpty(.db傷病名他.Text) Then
                r("傷病種別7") = 1
                r("傷病種別名7") = .db傷病名他.Text
            End If
            r("主要症状") = .db主要症状.Text
            repDataSet.tblレセプト傷病.Rows.Add(r)
            ' Z_施術総金額 and Z_一部負担金 are read here only after the two calls above have run.
            r = repDataSet.tblレセプト施術.NewRow
            r("患者ID") = .患者ID.Text
            r("施術報告書交付料") = Z_施術報告書交付料
            r("施術合計額") = Z_施術総金額
            r("一部負担金") = Z_一部負担金
            repDataSet.tblレセプト施術.Rows.Add(r)
        End With
    End Sub
End Module
