' Looks up a patient by ID and loads that patient's records onto this calendar-entry form.
' 患者ID_KeyDown takes the ID, either typed and confirmed with Enter or picked with F1 from the
' search dialog, and hands off to 患者データ読込. That routine reads five tables in a fixed order
' (patient, visit destinations, injury, body chart, per-day treatments) through the shared Cmd and
' Rdr, closing each reader before the next query. Along the way it fills 往療Gd内容 and the per-day
' Ctrl_ arrays, and may stop at a treatment-period check. On success it unlocks the editing
' controls and locks 患者ID.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Imports System.Globalization

Partial Public Class 施術カレンダー入力
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enter and F1 fall through to the shared load at the bottom of the method, and every other
    ''' key returns at once. Enter zero-pads the typed ID to four digits, for example "12" becomes
    ''' "0012", and calls 画面クリア before loading.
    ''' </summary>
    Private Sub 患者ID_KeyDown(Sender As Object, e As KeyEventArgs) Handles 患者ID.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Dim wkID As Integer
                ' Surrounding spaces are trimmed, so " 7 " is accepted, while "7a" fails and
                ' nothing is loaded.
                If Integer.TryParse(患者ID.Text.Trim, wkID) = False Then
                    MessageBox.Show("[患者ID]を確認して下さい。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
                患者ID.Text = String.Format("{0:D4}", wkID)   '患者ID
                画面クリア()

            ' 検索結果CD is emptied first so that an empty value after the dialog closes means nothing
            ' was picked.
            Case Keys.F1
                検索結果CD = ""

                F患者Dialog.ShowDialog()
                Application.DoEvents()

                ' A picked code goes into 患者ID as it is, without the D4 padding or the 画面クリア call
                ' of the Enter path.
                If Not (String.IsNullOrEmpty(検索結果CD.Trim)) Then
                    患者ID.Text = 検索結果CD

                Else
                    ' Sender is an Object, so Focus is a late-bound call, which Option Strict Off
                    ' allows.
                    Sender.Focus()
                    Exit Sub
                End If
            Case Else
                Return
        End Select

        ' ロードへ
        If Rockey_READ() = -999 Then Exit Sub
        患者データ読込()
    End Sub

    ''' <summary>
    ''' The patient load that follows the USB-key check of 患者ID_KeyDown: the patient of 患者ID
    ''' onto the screen and into the calendar.
    ''' </summary>
    Friend Sub 患者データ読込()

        ' DoEvents lets the status text repaint before the blocking queries run.
        ToolStripStatusLabel.Text = "患者データ 読込中..."
        Application.DoEvents()

        ' @患者ID is bound once here, and each later query in this method reuses it by changing only
        ' CommandText.
        Cmd.Parameters.Clear()
        Cmd.Parameters.AddWithValue("@患者ID", 患者ID.Text)

        Cmd.CommandText = "SELECT * FROM [E_患者シート] WHERE (患者ID=@患者ID)"
        Rdr = Cmd.ExecuteReader
        ' An unknown ID shows a message and stops before any field is filled.
        If Rdr.HasRows = False Then
            Rdr.Close()
            MessageBox.Show("該当する[患者ID]は登録されていません。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ToolStripStatusLabel.Text = ""
            Exit Sub
        End If

        Rdr.Read()
        ' A record whose 機関ID differs from M機関ID is refused, and the ID text is selected so it can
        ' be retyped.
        If Not (Rdr("機関ID") = M機関ID) Then
            MessageBox.Show("この患者データは、他の施術者が管理しています。" & vbCrLf & "読込出来ません。", "機関ID", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Rdr.Close()
            ToolStripStatusLabel.Text = ""
            患者ID.SelectAll()
            Exit Sub
        End If

        ' Only the first returned row is used, and its values are assigned to the fields through
        ' late-bound conversion.
        lbl_患者名.Text = Rdr("患者名").ToString                                                '患者名
        db保険種別.Text = Rdr("保険種別ｺｰﾄﾞ")                                                    '保険種別
        db負担割合.Text = Rdr("負担割合")                                                       '負担割合
        dbまる福種別.Text = Rdr("まる福種別")                                                   'まる福種別
        dbまる福自己負担.Text = Rdr("（まる福）自己負担")                                          'まる福自己負担
        dbまる福自己負担額.Text = Rdr("（まる福）自己負担額")                                      'まる福自己負担額
        ' 施術種別 0 takes the massage branch, and any other value is handled as acupuncture with 施術別
        ' "1".
        If Rdr("施術種別") = 0 Then '0:柔整
            '施術別
            db施術別.Text = "0"
            ' A count of 0 leaves the field as it was, so an empty field later means none.
            If Rdr("ﾏｯｻｰｼﾞ部位数") > 0 Then dbマ部位数1.Text = Rdr("ﾏｯｻｰｼﾞ部位数")             'ﾏｯｻｰｼﾞ部位数1
            If Rdr("ﾏｯｻｰｼﾞ部位数2") > 0 Then dbマ部位数2.Text = Rdr("ﾏｯｻｰｼﾞ部位数2")           'ﾏｯｻｰｼﾞ部位数2
            If Rdr("変形徒手肢数") > 0 Then db変肢数.Text = Rdr("変形徒手肢数")                     '変形徒手肢数
            db温罨.Text = Rdr("温罨法等")                                                       '温罨

        Else        '1:鍼灸
            '施術別
            db施術別.Text = "1"
            db鍼灸.Text = Rdr("鍼灸施術内容ｺｰﾄﾞ").ToString                                      '鍼灸種別コード

            ' 鍼灸電療 is read as a string of positional flags: "101" sets 電気針 and 電気光線器具 but not
            ' 電気温灸器.
            If Mid(Rdr("鍼灸電療"), 1, 1) = 1 Then db電気針.Text = "1"                          '電気針用
            If Mid(Rdr("鍼灸電療"), 2, 1) = 1 Then db電気温灸器.Text = "1"                      '電気温灸器用
            If Mid(Rdr("鍼灸電療"), 3, 1) = 1 Then db電気光線器具.Text = "1"                    '電気光線器具用

        End If

        ' 転帰 is stored 1-based, so a stored 1 selects the first item.
        db往療.Text = Rdr("往療種別")                                                           '往療種別
        転帰.SelectedIndex = Rdr("転帰") - 1                                                    '転帰

        ' The month is shown with the ggy format of CI_jaJP followed by the month number and "月分".
        If IsDate(Rdr("集計月度")) Then
            集計月度.Text = Date.Parse(Rdr("集計月度")).ToString("ggy", CI_jaJP) & "年" & Rdr("集計月度").Month & "月分"
        End If

        提出回数.Text = Rdr("レセプト回数")
        ' 返戻FLG 1 checks 返戻会 and 2 checks 返戻保. Other values, like the flags below, leave the boxes
        ' unchanged because nothing here unchecks them.
        If Rdr("返戻FLG") = 1 Then                                                              '返戻
            Chk_返戻会.Checked = True
        ElseIf Rdr("返戻FLG") = 2 Then
            Chk_返戻保.Checked = True
        End If

        If Rdr("初検料FLG") = 1 Then Chk_初検料.Checked = True                                  '初検料
        If Rdr("施術終了FLG") = 1 Then Chk_施術終了.Checked = True                              '施術終了
        If Rdr("連続発行FLG") = 1 Then Btn_連続発行.Checked = True                               '連続発行

        'データセットクリア
        ReDim 往療Gd内容(15)
        '1行目は固定：施術所データ
        往療Gd内容(0).行 = "0"
        往療Gd内容(0).前患家名 = "施術所"
        往療Gd内容(0).住所 = M施術所住所
        往療Gd内容(0).距離 = Rdr("施術所距離")
        往療Gd内容(0).特別地域 = Rdr("施術所特別地域FLG")
        ' Row 0 of 往療Gd内容 is filled from the patient row before the reader closes, because its
        ' distance and flag come from that table.
        Rdr.Close()

        '往療先名データ読込
        Dim rowindex = 1

        ' Rows are ordered by 行 but renumbered from 1 in read order, so gaps in the stored numbers
        ' disappear.
        Cmd.CommandText = "SELECT * FROM [E_患者シート（往療）] WHERE (患者ID=@患者ID) ORDER BY 行"
        Rdr = Cmd.ExecuteReader

        Do Until Rdr.Read = False
            往療Gd内容(rowindex).行 = rowindex
            往療Gd内容(rowindex).前患家名 = Rdr("前患家名").ToString
            往療Gd内容(rowindex).住所 = Rdr("住所").ToString
            往療Gd内容(rowindex).距離 = FormatNumber(Rdr("距離"), 1, TriState.True, TriState.False, TriState.False)
            往療Gd内容(rowindex).特別地域 = Rdr("特別地域FLG")
            rowindex += 1
        Loop
        Rdr.Close()

        ' s開始日 stays at the default date when there is no injury row or no valid start date, and
        ' that skips the period check further down.
        Dim s開始日 As Date = Nothing       '要加療日Sの年月日格納用
        Dim 期間指定F As Integer = 0        '同意期間の指定FLG

        ToolStripStatusLabel.Text = "傷病データ 読込中..."
        Application.DoEvents()

        '傷病データ読込
        Cmd.CommandText = "SELECT * FROM [E_患者シート（傷病）] WHERE (患者ID=@患者ID)"
        Rdr = Cmd.ExecuteReader
        ' Only the first injury row is used.
        If Rdr.HasRows Then
            Rdr.Read()

            db傷病名.Text = Rdr("傷病名").ToString         '傷病名
            db傷病名他.Text = Rdr("傷病名（その他）").ToString   '傷病名（その他）
            lbl_傷病名.Text = db傷病名.Text
            If Not String.IsNullOrEmpty(db傷病名他.Text) Then
                ' The label joins the two names with "、" only when both are present: "A" and "B"
                ' give "A、B", and "" and "B" give "B".
                lbl_傷病名.Text &= IIf(String.IsNullOrEmpty(db傷病名.Text), "", "、") & db傷病名他.Text
            End If
            db主要症状.Text = Rdr("主要症状").ToString        '主要症状
            経過所見.Text = Rdr("施術経過所見").ToString      '経過所見

            Dim s初療年月日 As Date            '初療年月日保存用
            ' If 初療年月日 does not parse, the default date is shown as "0001/01/01".
            Date.TryParse(Rdr("初療年月日").ToString, s初療年月日)
            db初療日.Text = s初療年月日.ToString("yyyy/MM/dd")

            Dim s加療日S As String          '加療期間（自）保存用
            Dim s加療日E As String          '加療期間（至）保存用
            Dim s要加療日 As Date           '加療期間 和暦変換->西暦保存用

            ' The "0000/00/00" placeholder stays when all of year, month and day are "0" or the
            ' built date fails to parse. It never parses back, so s開始日 keeps its default.
            s加療日S = "0000/00/00"
            s加療日E = "0000/00/00"

            ' The date text is the stored era name, then year, "年", month, "月", day and "日",
            ' parsed with CI_jaJP.
            If Rdr("同意要加療期間_自（年）").ToString <> "0" OrElse Rdr("同意要加療期間_自（月）").ToString <> "0" OrElse Rdr("同意要加療期間_自（日）").ToString <> "0" Then
                If Date.TryParse(Rdr("同意要加療期間_自（年号）").ToString & Rdr("同意要加療期間_自（年）").ToString & "年" & Rdr("同意要加療期間_自（月）").ToString & "月" & Rdr("同意要加療期間_自（日）").ToString & "日", CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, s要加療日) Then
                    s加療日S = s要加療日.ToString("yyyy/MM/dd")
                End If
            End If
            db要加療日S.Text = s加療日S

            Date.TryParse(s加療日S, s開始日)


            If Rdr("同意要加療期間_至（年）").ToString <> "0" OrElse Rdr("同意要加療期間_至（月）").ToString <> "0" OrElse Rdr("同意要加療期間_至（日）").ToString <> "0" Then
                If Date.TryParse(Rdr("同意要加療期間_至（年号）").ToString & Rdr("同意要加療期間_至（年）").ToString & "年" & Rdr("同意要加療期間_至（月）").ToString & "月" & Rdr("同意要加療期間_至（日）").ToString & "日", CI_jaJP, Globalization.DateTimeStyles.AssumeLocal, s要加療日) Then
                    s加療日E = s要加療日.ToString("yyyy/MM/dd")
                End If
            End If
            db要加療日E.Text = s加療日E

            ' These two flags decide later whether an end-date mismatch blocks loading or only
            ' asks for confirmation.
            K加療期間許可FLG = Rdr("加療期間許可FLG")

            db交付料.Text = Rdr("施術報告書交付FLG")
            期間指定F = Rdr("同意期間の指定FLG")        '同意期間の指定FLG
        End If
        Rdr.Close()

        ToolStripStatusLabel.Text = "人体図データ 読込中..."
        Application.DoEvents()

        '部位情報　人体図データ読込
        Cmd.CommandText = "SELECT * FROM [E_患者シート（人体図）] WHERE (患者ID=@患者ID)"
        ' Body-chart values are summed per region, and any total above 0 marks that limb with "1".
        ' The names ending in 2 feed the second treatment-site fields.
        Rdr = Cmd.ExecuteReader
        If Rdr.HasRows Then
            Rdr.Read()

            If Rdr("前体幹") + Rdr("後首") + Rdr("後体幹") + Rdr("後腰") > 0 Then db施術部位_躰幹.Text = "1"          '施術部位_躰幹
            If Rdr("前右腕") + Rdr("後右肩") + Rdr("後右腕") > 0 Then db施術部位_右上肢.Text = "1"                   '施術部位_右上肢
            If Rdr("前右足") + Rdr("後右足") > 0 Then db施術部位_右下肢.Text = "1"                                 '施術部位_右下肢
            If Rdr("前左腕") + Rdr("後左肩") + Rdr("後左腕") > 0 Then db施術部位_左上肢.Text = "1"                   '施術部位_左上肢
            If Rdr("前左足") + Rdr("後左足") > 0 Then db施術部位_左下肢.Text = "1"                                 '施術部位_左下肢

            If Rdr("前体幹2") + Rdr("後首2") + Rdr("後体幹2") + Rdr("後腰2") > 0 Then db施術部位2_躰幹.Text = "1"  '施術部位_躰幹
            If Rdr("前右腕2") + Rdr("後右肩2") + Rdr("後右腕2") > 0 Then db施術部位2_右上肢.Text = "1"           '施術部位_右上肢
            If Rdr("前右足2") + Rdr("後右足2") > 0 Then db施術部位2_右下肢.Text = "1"                             '施術部位_右下肢
            If Rdr("前左腕2") + Rdr("後左肩2") + Rdr("後左腕2") > 0 Then db施術部位2_左上肢.Text = "1"           '施術部位_左上肢
            If Rdr("前左足2") + Rdr("後左足2") > 0 Then db施術部位2_左下肢.Text = "1"                             '施術部位_左下肢

            ' The deformity fields are copied as text, and a missing value becomes "".
            db変形部位_右上肢.Text = Rdr("変形徒手（右上肢）").ToString
            db変形部位_左上肢.Text = Rdr("変形徒手（左上肢）").ToString
            db変形部位_右下肢.Text = Rdr("変形徒手（右下肢）").ToString
            db変形部位_左下肢.Text = Rdr("変形徒手（左下肢）").ToString

        End If
        Rdr.Close()


        '往療料 加療期間チェック
        If s開始日 <> Nothing Then

            Dim ymd初療期間型 As String

            Dim s加療期間開始日 As Date                        '初検日から起算して加療期間に合致する日付
            Dim s加療期間終了日 As Date                        '初検日から起算して加療期間に合致する日付の末日
            Dim s要加療日E As Date                             '表示中の要加療期間（至）

            Dim i末日 As Integer        '初検日末日

            ' The zero-padded "yyyy/MM/dd" text is compared as a string against "2018/10/01",
            ' which orders it by date.
            ymd初療期間型 = s開始日.ToString("yyyy/MM/dd")

            ' Starts before that date use 2 and 3 months, and later starts use 5 and 6.
            If ymd初療期間型 < "2018/10/01" Then
                M要加療期間1 = 2        '要加療期間1
                M要加療期間2 = 3        '要加療期間2
            Else
                M要加療期間1 = 5        '要加療期間1
                M要加療期間2 = 6        '要加療期間2
            End If

            ' A placeholder end date fails to parse and leaves s要加療日E at its default, which is
            ' then only used in the message text.
            Date.TryParse(db要加療日E.Text, s要加療日E)

            ' Example: a start of 2019/04/10 (day 15 or earlier) adds 5 months to give 2019/09/10,
            ' while 2019/04/20 adds 6 months to give 2019/10/20.
            If s開始日.Day <= 15 Then
                '開始日が1日～15日の場合、要加療期間1ヶ月後の月を取得
                s加療期間開始日 = s開始日.AddMonths(M要加療期間1)
            Else
                '開始日が16日～末日の場合、要加療期間2ヶ月後の月を取得
                s加療期間開始日 = s開始日.AddMonths(M要加療期間2)
            End If

            '該当期間の末日
            i末日 = DateTime.DaysInMonth(s加療期間開始日.Year, s加療期間開始日.Month)
            ' The end is moved to the last day of that month, for example 2019/09/30. The stored
            ' end "2019/09/30" becomes "20190930", which matches, so no message appears.
            s加療期間終了日 = Date.Parse(s加療期間開始日.ToString("yyyy/MM/") & i末日)

            '表示中の要加療期間終了日（至）と、起算した最終日が異なればエラー
            If db要加療日E.Text.Replace("/", "") <> s加療期間終了日.ToString("yyyyMMdd") Then
                '加療期間超過を許可するがオフの場合は読込ませない
                If K加療期間許可FLG = 0 And 期間指定F = 0 Then
                    ' The mismatch blocks the load only when both K加療期間許可FLG and 期間指定F are 0.
                    ' Otherwise a Yes/No prompt appears, and No also clears the screen and stops.
                    MessageBox.Show("傷病シート [同意／加療期間]に不備があります。" & vbCrLf &
                                    "この患者データを読み込めません。" & vbCrLf & vbCrLf &
                                    "要加療期間・至が " & s要加療日E.ToString("ggy年M月d日", CI_jaJP) & " で保存されています。" & vbCrLf &
                                    "※" & IIf(s開始日.Day <= 15, M要加療期間1, M要加療期間2) & "ヶ月後は " & s加療期間終了日.ToString("ggy年M月d日", CI_jaJP) & " です。" &
                                    vbCrLf,
                                    "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)

                    画面クリア()

                    ' Leaving here skips the calendar fill and the final enabling of the controls.
                    Exit Sub

                Else
                    '起算した最終日を選んでも読込が可能
                    If MessageBox.Show("傷病シート [同意／加療期間]に不備があります。" & vbCrLf &
                             "このまま読み込みますか？" & vbCrLf & vbCrLf &
                                    "要加療期間・至が " & s要加療日E.ToString("ggy年M月d日", CI_jaJP) & " で保存されています。" & vbCrLf &
                                    "※" & IIf(s開始日.Day <= 15, M要加療期間1, M要加療期間2) & "ヶ月後は " & s加療期間終了日.ToString("ggy年M月d日", CI_jaJP) & " です。" &
                                    vbCrLf,
                                "入力確認", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
                        画面クリア()

                        Exit Sub

                    End If

                End If
            End If

        End If


        Dim hizuke As Date          'Dateの日付保存用(施術月を取り出す為のみ)
        ' If 初療日 does not parse, hizuke keeps its default date and the month comparison below
        ' fails.
        Date.TryParse(db初療日.Text, hizuke)
        ' 「初検料なし」 is enabled only when the first-treatment month equals the working month M月度.
        If hizuke.ToString("yyyyMM") = Date.Parse(M月度).ToString("yyyyMM") Then Chk_初検料.Enabled = True


        '施術データ読込☆
        '--------------------------------
        ToolStripStatusLabel.Text = "施術データ 読込中..."
        Application.DoEvents()

        画面制御FLG.Text = 1
        ' i_matsubi is the zero-based index of the last day of M月度: a 29-day February gives 28, so
        ' days 0 to 28 are filled.
        Dim i_jun As Integer = Date.Parse(M月度).Year
        Dim i_shigatsu As Integer = Date.Parse(M月度).Month
        Dim i_matsubi As Integer = DateTime.DaysInMonth(i_jun, i_shigatsu) - 1

        ' These are the labels of the three sub-cells of each day (A, B, C). An empty label means
        ' that sub-cell stays unlabelled and not made visible.
        Dim d00A As String = ""
        Dim d00B As String = ""
        Dim d00C As String = ""


        ' Massage always labels A "マ", labels B "変" when a deformity count exists, and labels C
        ' "温" for 温罨 values 1 or 2. Acupuncture code 1 labels only A, code 2 only B, any other
        ' code both. C shows "電" when any electric flag is "1".
        If db施術別.Text = "0" Then
            d00A = "マ"
            If db変肢数.Text <> "" Then d00B = "変"                             '変形徒手
            If db温罨.Text = "1" OrElse db温罨.Text = "2" Then d00C = "温"      '温罨

        ElseIf db施術別.Text = "1" Then
            ' 施術部位　現状：①→Ａ欄 ②→Ｂ欄 ③→Ｃ欄
            If db鍼灸.Text = "1" Then
                d00A = "鍼"
            ElseIf db鍼灸.Text = "2" Then
                d00B = "灸"
            Else
                d00A = "鍼"
                d00B = "灸"
            End If

            If db電気針.Text = "1" OrElse db電気温灸器.Text = "1" OrElse db電気光線器具.Text = "1" Then d00C = "電"               '施術器具

        End If

        ' PCw is about two cells wide, so one cell can cover the space of the unlabelled one
        ' beside it.
        Dim PCw As Integer = KH施術.Width * 2 - 1
        For i = 0 To i_matsubi
            ' Without an A label, B is widened and moved onto A's position, so for example code 2
            ' shows "灸" across both slots. Without a B label, A is widened instead.
            If Not (String.IsNullOrEmpty(d00A)) Then
                Ctrl_施術A(i).Text = d00A
                Ctrl_施術A(i).Visible = True
            Else
                Ctrl_施術B(i).Width = PCw
                Ctrl_施術B(i).Left = Ctrl_施術A(i).Left
            End If

            If Not (String.IsNullOrEmpty(d00B)) Then
                Ctrl_施術B(i).Text = d00B
                Ctrl_施術B(i).Visible = True
            Else
                Ctrl_施術A(i).Width = PCw
            End If

            If Not (String.IsNullOrEmpty(d00C)) Then
                Ctrl_施術C(i).Text = d00C
                Ctrl_施術C(i).Visible = True
            End If

        Next i
        'コンボボックス 施術先再生
        For i = 0 To i_matsubi
            ' Item 0 is the "－" placeholder, and the destination names follow it.
            Ctrl_前患家名(i).Items.Add("－")
        Next
        ' Entries are filled from index 0 without gaps, and row 0 is always "施術所", so combobox
        ' item k corresponds to 往療Gd内容(k-1).
        For i = 0 To 15
            For j = 0 To i_matsubi
                If Not String.IsNullOrEmpty(往療Gd内容(i).前患家名) Then
                    Ctrl_前患家名(j).Items.Add(往療Gd内容(i).前患家名)
                End If
            Next
        Next


        ' i施術数 counts days that have A at 1 or more, or B equal to 1. C alone does not make a
        ' treatment day.
        Dim i施術数 As Integer = 0
        Cmd.CommandText = "SELECT * FROM [E_患者シート（施術）] WHERE (患者ID=@患者ID)"
        ' The treatment table holds one row with a column set per day, named by day number: i=0
        ' reads 施術A1, 施術B1 and so on.
        Rdr = Cmd.ExecuteReader
        If Rdr.HasRows Then
            Rdr.Read()

            For i As Integer = 0 To i_matsubi
                Dim Ai As Integer = i + 1

                If Rdr("施術A" & Ai) >= 1 OrElse Rdr("施術B" & Ai) = 1 Then
                    i施術数 += 1

                    If Rdr("施術A" & Ai) >= 1 Then
                        Ctrl_施術A(i).Checked = True
                        Ctrl_施術A(i).Font = New Font(KH施術.Font.Name, 13, FontStyle.Bold)
                        Ctrl_施術A(i).BackColor = Color.Orange
                        ' 施術FLG keeps A's stored value (1 or 2), which picks the massage site
                        ' count to show below.
                        Ctrl_施術FLG(i).Text = Rdr("施術A" & Ai).ToString

                    End If

                    If Rdr("施術B" & Ai) = 1 Then
                        Ctrl_施術B(i).Checked = True
                        Ctrl_施術B(i).Font = New Font(KH施術.Font.Name, 13, FontStyle.Bold)
                        Ctrl_施術B(i).BackColor = Color.Orange
                    End If

                    If Rdr("施術C" & Ai) = 1 Then
                        Ctrl_施術C(i).Checked = True
                        Ctrl_施術C(i).Font = New Font(KH施術.Font.Name, 13, FontStyle.Bold)
                        Ctrl_施術C(i).BackColor = Color.Orange
                    End If

                    '施術部位が２箇所を有りの場合
                    If db施術別.Text = "0" AndAlso Not String.IsNullOrEmpty(dbマ部位数2.Text) Then
                        If Ctrl_施術FLG(i).Text = "1" Then
                            Ctrl_施術A(i).Text = StrConv(dbマ部位数1.Text, VbStrConv.Wide)
                        ElseIf Ctrl_施術FLG(i).Text = "2" Then
                            Ctrl_施術A(i).Text = StrConv(dbマ部位数2.Text, VbStrConv.Wide)
                        End If
                    Else
                        If Ctrl_施術FLG(i).Text = "2" Then Ctrl_施術FLG(i).Text = "1"
                    End If

                    ' Destination boxes appear only in 往療 mode "1". An empty stored name leaves no
                    ' selection.
                    If db往療.Text = "1" Then           '往療
                        Ctrl_前患家名(i).Visible = True
                        If String.IsNullOrEmpty(Rdr("前患家名" & Ai).ToString) Then
                            Ctrl_前患家名(i).SelectedIndex = -1
                        Else
                            ' Setting Text selects the matching item when the name is in the list.
                            Ctrl_前患家名(i).Text = Rdr("前患家名" & Ai).ToString
                        End If

                        '訪問施術チェックBOX　チェック・色・文字 制御
                        If Ctrl_前患家名(i).SelectedIndex > 0 Then
                            Dim jj = Ctrl_前患家名(i).SelectedIndex - 1
                            If 往療Gd内容(jj).距離 > 0.0 Then   '施術所-往療先　距離
                                Ctrl_訪問(i).Visible = True     '訪問施術
                                If Rdr("訪問施術" & Ai) > 0 Then
                                    Ctrl_訪問(i).Checked = True
                                    ' Stored values 1 to 4 each set a label and a colour. Any
                                    ' other positive value checks the box without changing its
                                    ' text.
                                    Select Case Rdr("訪問施術" & Ai)
                                        Case 1
                                            Ctrl_訪問(i).Text = "訪１"
                                            Ctrl_訪問(i).BackColor = HK訪問色1.BackColor
                                        Case 2
                                            Ctrl_訪問(i).Text = "訪２"
                                            Ctrl_訪問(i).BackColor = HK訪問色2.BackColor
                                        Case 3
                                            Ctrl_訪問(i).Text = "訪３"
                                            Ctrl_訪問(i).BackColor = HK訪問色3.BackColor
                                        Case 4
                                            Ctrl_訪問(i).Text = "訪４"
                                            Ctrl_訪問(i).BackColor = HK訪問色4.BackColor
                                    End Select
                                    Ctrl_訪問(i).Font = New Font(KH訪問.Font.Name, 11, FontStyle.Bold)
                                End If
                            End If
                        End If
                    End If

                    ' A stored staff number of 0 leaves the field's text as it was.
                    If M従事施術者FLG = 1 Then
                        Ctrl_施術者番号(i).Visible = True
                        If Rdr("往療施術者" & Ai) <> 0 Then Ctrl_施術者番号(i).Text = Rdr("往療施術者" & Ai).ToString
                    End If

                End If

            Next i
        End If
        Rdr.Close()
        ' 画面制御FLG is "1" from before the calendar fill until this point. After it returns to 0,
        ' the selection handler runs once with Nothing arguments.
        lbl_施術日数.Text = i施術数

        画面制御FLG.Text = 0

        前患家名_SelectedIndexChanged(Nothing, Nothing)


        ' 画面制御
        '--------------------------------
        ToolStripStatusLabel.Text = ""

        転帰.Enabled = True
        集計月度.Enabled = True
        提出回数.Enabled = True
        経過所見.Enabled = True
        ' These controls are enabled only after a full load, so the exits above leave them as they
        ' were.
        Chk_施術終了.Enabled = True
        Btn_拡大表示.Enabled = True
        Btn_連続発行.Enabled = True
        Btn_金額確認.Enabled = True
        Btn_保存.Enabled = True
        Btn_リセット.Enabled = True
        ' Search and 患者ID are locked after a load, so no other ID can be entered until some other
        ' code enables them again.
        Btn_検索.Enabled = False

        患者ID.Enabled = False
        転帰.FindForm()

    End Sub

End Class
