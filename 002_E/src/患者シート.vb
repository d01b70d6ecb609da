' Prepares the whole application when the patient sheet first loads. It places the body-diagram
' shapes and reads the data-source folder from an INI file. It opens the main and postal-code OLE
' DB connections, then copies the one practitioner master row into M-prefixed shared fields that
' other sheets use. After that it fills the assistant-practitioner list, opens and hides the other
' sheet forms, and attaches shared event handlers to this form's controls. Any failure before the
' master row is read ends the process with End after a message box.
Imports vb = Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports System.Globalization
Imports System.Text

Partial Public Class 患者シート
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order of steps matters: the queries need Cnn and Cmd opened earlier, and the assistant
    ''' query needs M機関ID from the master row.
    ''' </summary>
    Private Sub 患者シート_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' These defaults are set before the Check_CheckedChanged handlers are attached further
        ' down, so those handlers do not run for them.
        Opt_男性.Checked = True
        Opt_高齢負担1割.Checked = True
        Opt_鍼灸.Checked = True
        Opt_自己負担なし.Checked = True
        Opt_往療なし.Checked = True
        ' The labels stay blank until the master row is read; if it is never read, the process
        ' ends first.
        lbl_当月度.Text = ""
        lbl_施術者名.Text = ""

        '人体図配置
        Dim MultiManual As Decimal = CDec(Me.AutoScaleDimensions.Height / 96)
        ' Only locations are scaled, by the ratio of AutoScaleDimensions.Height to 96. For
        ' example, a height of 120 gives 1.25, so a shape at (80, 200) moves to (100, 250);
        ' Convert.ToInt32 rounds halves to the even integer.
        Shape_前右腕.Location = New Point(Convert.ToInt32(Shape_前右腕.Location.X * MultiManual), Convert.ToInt32(Shape_前右腕.Location.Y * MultiManual))
        Shape_前右足.Location = New Point(Convert.ToInt32(Shape_前右足.Location.X * MultiManual), Convert.ToInt32(Shape_前右足.Location.Y * MultiManual))
        Shape_前体幹.Location = New Point(Convert.ToInt32(Shape_前体幹.Location.X * MultiManual), Convert.ToInt32(Shape_前体幹.Location.Y * MultiManual))
        Shape_前左腕.Location = New Point(Convert.ToInt32(Shape_前左腕.Location.X * MultiManual), Convert.ToInt32(Shape_前左腕.Location.Y * MultiManual))
        Shape_前左足.Location = New Point(Convert.ToInt32(Shape_前左足.Location.X * MultiManual), Convert.ToInt32(Shape_前左足.Location.Y * MultiManual))

        ' The back-view shapes use the same factor, and their sizes are left as designed.
        Shape_後左肩.Location = New Point(Convert.ToInt32(Shape_後左肩.Location.X * MultiManual), Convert.ToInt32(Shape_後左肩.Location.Y * MultiManual))
        Shape_後左腕.Location = New Point(Convert.ToInt32(Shape_後左腕.Location.X * MultiManual), Convert.ToInt32(Shape_後左腕.Location.Y * MultiManual))
        Shape_後左足.Location = New Point(Convert.ToInt32(Shape_後左足.Location.X * MultiManual), Convert.ToInt32(Shape_後左足.Location.Y * MultiManual))
        Shape_後首.Location = New Point(Convert.ToInt32(Shape_後首.Location.X * MultiManual), Convert.ToInt32(Shape_後首.Location.Y * MultiManual))
        Shape_後体幹.Location = New Point(Convert.ToInt32(Shape_後体幹.Location.X * MultiManual), Convert.ToInt32(Shape_後体幹.Location.Y * MultiManual))
        Shape_後腰.Location = New Point(Convert.ToInt32(Shape_後腰.Location.X * MultiManual), Convert.ToInt32(Shape_後腰.Location.Y * MultiManual))
        Shape_後右肩.Location = New Point(Convert.ToInt32(Shape_後右肩.Location.X * MultiManual), Convert.ToInt32(Shape_後右肩.Location.Y * MultiManual))
        Shape_後右腕.Location = New Point(Convert.ToInt32(Shape_後右腕.Location.X * MultiManual), Convert.ToInt32(Shape_後右腕.Location.Y * MultiManual))
        Shape_後右足.Location = New Point(Convert.ToInt32(Shape_後右足.Location.X * MultiManual), Convert.ToInt32(Shape_後右足.Location.Y * MultiManual))

        ' 選択BackColor and 選択ForeColor change only in high-contrast mode; otherwise they keep the
        ' values they already have.
        If SystemInformation.HighContrast = True Then
            選択BackColor = SystemColors.Highlight
            選択ForeColor = SystemColors.HighlightText
        End If

        ' The form is shown before the slow steps so the status-bar messages can be seen, and each
        ' DoEvents lets the new text paint before work blocks the UI thread.
        Me.Show()
        Application.DoEvents()
        ' With JapaneseCalendar set on CI_jaJP, the "ggy" pattern used for lbl_当月度 gives the era
        ' name followed by the year within that era.
        CI_jaJP.DateTimeFormat.Calendar = New JapaneseCalendar()

        ' A return of -1 means no setup path was found. End stops the process at once, so no later
        ' step runs.
        If GetAppPath() = -1 Then
            MessageBox.Show("セットアップパスが取得できません", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End
        End If

        ToolStripStatusLabel.Text = " " & "INIファイル（DATASOURCE） 読み込み中..."
        Application.DoEvents()

        Dim sTemp As New StringBuilder
        Dim strValue As String
        sTemp.Capacity = 10
        ' The NAME key under [DATASOURCE] is read with a 10-character buffer, so at most 9
        ' characters come back. A missing file or key gives the empty default, which stops
        ' start-up.
        GetPrivateProfileString("DATASOURCE", "NAME", "", sTemp, sTemp.Capacity, 環境INI_Path)
        If String.IsNullOrEmpty(sTemp.ToString) Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        Else
            strValue = sTemp.ToString
        End If

        ToolStripStatusLabel.Text = " " & "データベース接続中...しばらくお待ち下さい"
        Application.DoEvents()
        Try
            ' strValue is joined straight onto DATA_Path as a folder name, and a fixed database
            ' file name is appended inside it.
            Cnn = New OleDb.OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;" & _
                "DATA SOURCE=" & DATA_Path & strValue & "\鍼フォニー.dat;" & _
                "Jet OLEDB:Database Password=<DB_PASSWORD>;")
            Cnn.Open()
            Cmd = Cnn.CreateCommand()

            ToolStripStatusLabel.Text = " " & "郵便番号データベース接続中...しばらくお待ち下さい"
            Application.DoEvents()
            ' Both connections share one Try block, so a failure opening either one shows the
            ' exception message and ends the process.
            CnnZ = New OleDb.OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;" & _
                "DATA SOURCE=" & ZIP_Path & ";" & _
                "Jet OLEDB:Database Password=<DB_PASSWORD>;")
            CnnZ.Open()
            CmdZ = CnnZ.CreateCommand()
        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbNewLine & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
            Exit Sub
        End Try

        ToolStripStatusLabel.Text = " " & "管理マスタ・施術情報 取得中...しばらくお待ち下さい"
        Application.DoEvents()

        ' Only the first row of Q_施術者 is used; an empty result stops start-up.
        Cmd.CommandText = "SELECT * FROM [Q_施術者]"
        Rdr = Cmd.ExecuteReader
        If Rdr.HasRows = False Then
            Rdr.Close()
            ToolStripStatusLabel.Text = ""
            MessageBox.Show("【管理マスタ】に不備があります。システムを起動できません。", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If
        Rdr.Read()

        Dim TempDate As Date
        ' 月度 is parsed from text with the current culture and stored as a yyyy/MM/dd string. That
        ' string is parsed back for the label below.
        TempDate = Date.Parse(CType(Rdr("月度"), String))
        M月度 = CStr(TempDate.ToString("yyyy/MM/dd"))
        ' CDec and the later CInt calls throw on DBNull, and these lines are outside any Try.
        M最大距離 = CDec(Rdr("最大距離"))
        M会社名1 = Rdr("会社名1").ToString
        M会社名2 = Rdr("会社名2").ToString

        ' The label reads as era and year, then 年, then the month number and 月分, all inside square
        ' brackets.
        lbl_当月度.Text = " [ " & Date.Parse(M月度).ToString("ggy", CI_jaJP) & "年" & CStr(Date.Parse(M月度).Month) & "月分 ]"

        ' When 機関ID is empty, only a warning is shown, and every M field filled below keeps
        ' whatever value it had before.
        If String.IsNullOrEmpty(Rdr("機関ID").ToString) Then
            lbl_施術者名.Text = "？？施術者を確認して下さい"
        Else
            lbl_施術者名.Text = Rdr("施術者名").ToString
            施術所_住所.Text = Rdr("所在地").ToString.Replace("岐阜県", "")
            M機関ID = CInt(Rdr("機関ID"))
            ' Both code fields come from the same 機関ｺｰﾄﾞ column, just as both registration fields
            ' below share 施術者登録番号.
            M機関CD_マ = Rdr("機関ｺｰﾄﾞ").ToString
            M機関CD_鍼 = Rdr("機関ｺｰﾄﾞ").ToString
            M施術所名 = Rdr("施術所名").ToString
            M施術者名 = Rdr("施術者名").ToString
            M施術所郵便番号 = Rdr("郵便番号").ToString
            M施術所住所 = Rdr("所在地").ToString
            M施術所電話番号 = Rdr("電話番号").ToString
            M施術所FAX番号 = Rdr("FAX番号").ToString
            M施術者登録番号 = Rdr("施術者登録番号").ToString
            M登録記号番号 = Rdr("施術者登録番号").ToString
            M施術者会員番号 = Rdr("会員番号").ToString

            M保健所登録区分 = CInt(Rdr("保健所登録区分"))
            M県番号 = Rdr("県番号").ToString
            M預金種別 = CInt(Rdr("預金種別"))
            M金融機関名 = Rdr("金融機関名").ToString
            M金融機関種別 = CInt(Rdr("金融機関種別"))
            M金融機関CD = Rdr("金融機関ｺｰﾄﾞ").ToString
            M支店名 = Rdr("支店名").ToString
            M支店種別 = CInt(Rdr("支店種別"))
            M支店CD = Rdr("支店ｺｰﾄﾞ").ToString
            M口座番号 = Rdr("口座番号").ToString
            M口座名義人 = Rdr("口座名義人").ToString
            M口座名義金額ｶﾅ = Rdr("口座名義人ﾌﾘｶﾞﾅ").ToString

            ' When the flag equals 1, the practitioner's own name, postcode and address are reused
            ' as the mandator's. Any other value reads the separate 委任人 columns.
            If Rdr("委任人FLG") = 1 Then
                M委任人名 = Rdr("施術者名").ToString
                M委任人郵便番号 = Rdr("郵便番号").ToString
                M委任人住所 = Rdr("所在地").ToString
            Else
                M委任人名 = Rdr("委任人名").ToString
                M委任人郵便番号 = Rdr("委任人郵便番号").ToString
                M委任人住所 = Rdr("委任人住所").ToString
            End If

            M代理人名 = Rdr("代理人名").ToString
            M代理人郵便番号 = Rdr("代理人郵便番号").ToString
            M代理人住所 = Rdr("代理人住所").ToString
            M代理人預金種別 = CInt(Rdr("代理人預金種別"))
            M代理人金融機関名 = Rdr("代理人金融機関名").ToString
            M代理人金融機関種別 = CInt(Rdr("代理人金融機関種別"))
            M代理人金融機関CD = Rdr("代理人金融機関ｺｰﾄﾞ").ToString
            M代理人支店名 = Rdr("代理人支店名").ToString
            M代理人支店種別 = CInt(Rdr("代理人支店種別"))
            M代理人支店CD = Rdr("代理人支店ｺｰﾄﾞ").ToString
            M代理人口座番号 = Rdr("代理人口座番号").ToString
            M代理人口座名義人 = Rdr("代理人口座名義人").ToString
            M代理人口座名義金額ｶﾅ = Rdr("代理人口座名義人ﾌﾘｶﾞﾅ").ToString

            M機関県外_県番号1 = Rdr("県外_機関県番号1").ToString
            M機関県外_県番号2 = Rdr("県外_機関県番号2").ToString
            M機関県外_機関CD1 = Rdr("県外_機関ｺｰﾄﾞ1").ToString
            M機関県外_機関CD2 = Rdr("県外_機関ｺｰﾄﾞ2").ToString

            ' CInt rounds a fractional distance to the nearest even integer at .5.
            Z_往療基準距離 = CInt(Rdr("往療基準距離"))
            T_施術報告書交付料 = CDec(Rdr("施術報告書交付料"))
        End If
        Rdr.Close()

        '端数処理　日計算数
        ToolStripStatusLabel.Text = "端数処理　読込中...しばらくお待ちください"
        Application.DoEvents()

        Dim Value As Double

        ' 余白設定読込 returns a number, and anything below 0 is treated as not set, so the existing
        ' Z_保険端数処理_日 value is kept. The MONTH key below follows the same rule.
        Value = 余白設定読込(CType("保険請求端数処理", String), CType("DAY", String), CType(0, Short))
        If Value > -1 Then
            Z_保険端数処理_日 = CInt(Value)
        End If

        '端数処理　月計算数 
        Value = 余白設定読込(CType("保険請求端数処理", String), CType("MONTH", String), CType(0, Short))
        If Value > -1 Then
            Z_保険端数処理_月 = CInt(Value)
        End If

        '施術シート従事施術者名表示
        F施術シート.lbl_施術者番号1.Text = ""
        ' Slots 1 to 9 are cleared and slot 0 takes the main practitioner. The rows below then
        ' write each IndexNo straight into that position, so a row with IndexNo 0 replaces slot 0.
        F施術シート.lbl_施術者番号2.Text = ""
        For ii As Integer = 1 To 9
            M従事施術者名(ii) = ""
        Next
        M従事施術者名(0) = M施術者名

        Cmd.CommandText = "SELECT * FROM [M_機関（従事施術者）] WHERE 機関ID=" & M機関ID
        Rdr = Cmd.ExecuteReader
        If Rdr.HasRows = True Then
            M従事施術者FLG = 1
        End If
        While Rdr.Read()
            M従事施術者名(CInt(Rdr("IndexNo"))) = Rdr("施術者名").ToString
            ' IndexNo 1 to 5 go into the first label and higher numbers into the second. For
            ' example, IndexNo 3 adds a line "3：" followed by the short name.
            If Rdr("IndexNo") <= 5 Then
                F施術シート.lbl_施術者番号1.Text += CStr(Rdr("IndexNo").ToString) & "：" & CStr(Rdr("略称名").ToString) & vbCrLf
            Else
                F施術シート.lbl_施術者番号2.Text += CStr(Rdr("IndexNo").ToString) & "：" & CStr(Rdr("略称名").ToString) & vbCrLf
            End If
        End While
        Rdr.Close()
        ' With no assistant rows, M従事施術者FLG keeps its prior value. When that is 0, the header is
        ' cleared and KH施術 is given the narrower width of KH施術なし.
        If M従事施術者FLG = 0 Then
            F施術シート.lbl_施術者番号.Text = ""
            F施術シート.KH施術.Width = F施術シート.KH施術なし.Width
        End If

        ' 初回呼び出しによる遅延解消
        ' The sheets keep their ShowInTaskbar: changing it on a made window makes Mono remake the window,
        ' which leaves the old child windows on screen (over the calendar's buttons) and the sheet shown.
        TopMost = True
        ToolStripStatusLabel.Text = " " & "施術シート調整中...しばらくお待ち下さい"
        Application.DoEvents()
        ' Each sheet is shown fully transparent and hidden again, so its window is created without
        ' being seen. Opacity is then set back to 1 so later Show calls display normally, and
        ' TopMost keeps this form in front meanwhile.
        F施術シート.Opacity = 0
        F施術シート.Show()
        F施術シート.Hide()
        F施術シート.Opacity = 1
        ToolStripStatusLabel.Text = " " & "傷病シート調整中...しばらくお待ち下さい"
        Application.DoEvents()
        F傷病シート.Opacity = 0
        F傷病シート.Show()
        F傷病シート.Hide()
        F傷病シート.Opacity = 1
        ToolStripStatusLabel.Text = " " & "保険証シート調整中...しばらくお待ち下さい"
        Application.DoEvents()
        F保険証シート.Opacity = 0
        F保険証シート.Show()
        F保険証シート.Hide()
        F保険証シート.Opacity = 1
        ToolStripStatusLabel.Text = " " & "報告書シート調整中...しばらくお待ち下さい"
        Application.DoEvents()
        F報告書シート.Opacity = 0
        F報告書シート.Show()
        F報告書シート.Hide()
        F報告書シート.Opacity = 1
        ' TopMost is turned off once all four sheets have been prepared.
        TopMost = False

        ToolStripStatusLabel.Text = " " & "コントロール調整中...しばらくお待ち下さい"
        Application.DoEvents()

        ' コントロールをまとめる
        Ctrl_行 = New Label() {往療明細_行0, 往療明細_行1, 往療明細_行2, 往療明細_行3}
        ' These four-element arrays run in parallel: index ii names the same detail row in every
        ' array, from 0 to 3.
        Ctrl_往療ID = New TextBox() {往療明細_往療ID0, 往療明細_往療ID1, 往療明細_往療ID2, 往療明細_往療ID3}
        Ctrl_前患家名 = New TextBox() {往療明細_前患家名0, 往療明細_前患家名1, 往療明細_前患家名2, 往療明細_前患家名3}
        Ctrl_住所 = New TextBox() {往療明細_住所0, 往療明細_住所1, 往療明細_住所2, 往療明細_住所3}
        Ctrl_距離 = New TextBox() {往療明細_距離0, 往療明細_距離1, 往療明細_距離2, 往療明細_距離3}
        Ctrl_特別地域 = New CheckBox() {往療明細_特別地域0, 往療明細_特別地域1, 往療明細_特別地域2, 往療明細_特別地域3}

        Dim Obj As Control

        ' Enterイベントの定義
        For Each Obj In GetAllControls(Me)
            ' Every TextBox gets the Enter handler. A TextBox with IME disabled is treated as
            ' numeric and gets the key filter; any other TextBox gets TextChanged. CheckBox is
            ' tested after RadioButton, and both share Check_CheckedChanged.
            If TypeOf Obj Is TextBox Then
                ' エンターイベントの登録
                AddHandler Obj.Enter, AddressOf TextBox_Enter
                If Obj.ImeMode = Windows.Forms.ImeMode.Disable Then
                    ' 数値クラス対策
                    AddHandler Obj.KeyPress, AddressOf TextBox数値_KeyPress
                Else
                    ' 全選択文字変換対応
                    AddHandler Obj.TextChanged, AddressOf TextBox_TextChanged
                End If
            ElseIf TypeOf Obj Is RadioButton Then
                ' RadioButtonのイベント登録
                AddHandler DirectCast(Obj, RadioButton).CheckedChanged, AddressOf Check_CheckedChanged
            ElseIf TypeOf Obj Is CheckBox Then
                ' CheckBoxのイベント登録
                AddHandler DirectCast(Obj, CheckBox).CheckedChanged, AddressOf Check_CheckedChanged
            End If
        Next

        ' 続柄Textの全選択処理入れる（フォームに配置できなかったので）
        AddHandler 続柄.TextChanged, AddressOf TextBox_TextChanged
        ' 連続発行FLG Checked 連続発行チェックボックス内で使用されているので(チェックボックス名：待ち函_受取人コードFLG)（※ポップアップ無ければ問題なし）
        RemoveHandler 連続発行FLG.CheckedChanged, AddressOf Check_CheckedChanged

        '施術所の往療距離のvalidated
        AddHandler 施術所_距離.Validated, AddressOf TextBox数値_Validated
        ' 施術所_距離 gets the generic numeric Validated but the same Validating check as the detail
        ' rows. Each detail row below gets the row-specific 往療距離_Validated instead.
        AddHandler 施術所_距離.Validating, AddressOf 往療距離_Validating

        For ii As Integer = 0 To 3
            AddHandler Ctrl_距離(ii).Validated, AddressOf 往療距離_Validated
            AddHandler Ctrl_距離(ii).Validating, AddressOf 往療距離_Validating

            ' The ID box has two KeyDown handlers, and they run in the order added: the
            ' ID-specific one first, then the handler shared by the row.
            AddHandler Ctrl_往療ID(ii).KeyDown, AddressOf 往療明細_往療ID_KeyDown
            AddHandler Ctrl_往療ID(ii).KeyDown, AddressOf 往療明細_KeyDown
            AddHandler Ctrl_前患家名(ii).KeyDown, AddressOf 往療明細_KeyDown
            AddHandler Ctrl_住所(ii).KeyDown, AddressOf 往療明細_KeyDown
            AddHandler Ctrl_距離(ii).KeyDown, AddressOf 往療明細_KeyDown
            AddHandler Ctrl_特別地域(ii).KeyDown, AddressOf 往療明細_KeyDown
        Next

        ' TabIndex付与
        Dim TabIndex As Integer
        ' Tab order continues right after 施術所_特別地域, with five stops per row. If that box's index
        ' plus one is T, row 0 takes T to T+4, row 1 takes T+5 to T+9, and row 3 ends at T+19. Tag
        ' stores the row number so shared handlers can find their row.
        TabIndex = 施術所_特別地域.TabIndex + 1
        For ii As Integer = 0 To Ctrl_行.Length - 1
            Ctrl_往療ID(ii).TabIndex = TabIndex
            Ctrl_前患家名(ii).TabIndex = TabIndex + 1
            Ctrl_住所(ii).TabIndex = TabIndex + 2
            Ctrl_距離(ii).TabIndex = TabIndex + 3
            Ctrl_特別地域(ii).TabIndex = TabIndex + 4
            TabIndex += 5
            Ctrl_往療ID(ii).Tag = ii
            Ctrl_前患家名(ii).Tag = ii
            Ctrl_住所(ii).Tag = ii
            Ctrl_距離(ii).Tag = ii
            Ctrl_特別地域(ii).Tag = ii
        Next

        ' All front and back checkboxes of the first diagram share one handler.
        AddHandler Chk_前右腕.CheckedChanged, AddressOf Chk_人体図_CheckedChanged
        AddHandler Chk_前体幹.CheckedChanged, AddressOf Chk_人体図_CheckedChanged
        AddHandler Chk_前左腕.CheckedChanged, AddressOf Chk_人体図_CheckedChanged
        AddHandler Chk_前右足.CheckedChanged, AddressOf Chk_人体図_CheckedChanged
        AddHandler Chk_前左足.CheckedChanged, AddressOf Chk_人体図_CheckedChanged

        AddHandler Chk_後右肩.CheckedChanged, AddressOf Chk_人体図_CheckedChanged
        AddHandler Chk_後首.CheckedChanged, AddressOf Chk_人体図_CheckedChanged
        AddHandler Chk_後左肩.CheckedChanged, AddressOf Chk_人体図_CheckedChanged
        AddHandler Chk_後右腕.CheckedChanged, AddressOf Chk_人体図_CheckedChanged
        AddHandler Chk_後体幹.CheckedChanged, AddressOf Chk_人体図_CheckedChanged
        AddHandler Chk_後腰.CheckedChanged, AddressOf Chk_人体図_CheckedChanged
        AddHandler Chk_後左腕.CheckedChanged, AddressOf Chk_人体図_CheckedChanged
        AddHandler Chk_後右足.CheckedChanged, AddressOf Chk_人体図_CheckedChanged
        AddHandler Chk_後左足.CheckedChanged, AddressOf Chk_人体図_CheckedChanged

        ' The checkboxes ending in 2 form a second diagram set with its own shared handler.
        AddHandler Chk_前右腕2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged
        AddHandler Chk_前体幹2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged
        AddHandler Chk_前左腕2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged
        AddHandler Chk_前右足2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged
        AddHandler Chk_前左足2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged

        AddHandler Chk_後右肩2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged
        AddHandler Chk_後首2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged
        AddHandler Chk_後左肩2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged
        AddHandler Chk_後右腕2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged
        AddHandler Chk_後体幹2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged
        AddHandler Chk_後腰2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged
        AddHandler Chk_後左腕2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged
        AddHandler Chk_後右足2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged
        AddHandler Chk_後左足2.CheckedChanged, AddressOf Chk_人体図2_CheckedChanged

    End Sub

End Class
