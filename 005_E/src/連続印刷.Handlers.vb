' Sets up the continuous-print form and keeps its per-item sheet counts current. On load it checks
' the setup path and the INI data source, opens the OLE DB database, reads the practitioner master
' row into the shared M-prefixed fields and applies saved print settings. 印刷枚数 then writes every
' lbl_枚数_ label and enables only the items that have rows. Chk_印刷物_CheckedChanged adds up the
' labels of the ticked boxes into lbl_必要枚数. Both find a box's label by the name pair Chk_X /
' lbl_枚数_X, so renaming either control breaks the lookup. Cnn and Cmd stay open for the form's
' life and are released on close, and the shared Rdr is closed after each query before the next
' one runs.
Option Explicit On

Imports System.Text
Imports System.Data.SqlClient
Imports System.Math
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class 連続印刷
    Inherits System.Windows.Forms.Form

    Public WithEvents txt_患者ID As System.Windows.Forms.TextBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each count label holds text such as "12枚", which Chk_印刷物_CheckedChanged reads back as a
    ''' number with Val.
    ''' </summary>
    Public WithEvents lbl_枚数_状態記入書 As System.Windows.Forms.Label
    Public WithEvents lbl_枚数_往療内訳表 As System.Windows.Forms.Label
    Public WithEvents lbl_枚数_施術報告書 As System.Windows.Forms.Label
    Public WithEvents lbl_償還払い As System.Windows.Forms.Label

    Private Sub MyBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Windowsのカラー設定：ハイコントラスト設定をチェックする
        '※フォント色などは標準のSystemカラーなのでチェック不要
        If SystemInformation.HighContrast = True Then
            '選択されているものの色 　「SystemColors.Highlight」と「SystemColors.HighlightText」
            選択BackColor = SystemColors.Highlight
            選択ForeColor = SystemColors.HighlightText
        End If

        '枚数初期設定
        lbl_枚数_施術録表.Text = "0枚"
        lbl_枚数_施術録裏.Text = "0枚"
        lbl_枚数_後高.Text = "0枚"
        lbl_枚数_国保.Text = "0枚"
        lbl_枚数_退職者.Text = "0枚"
        lbl_枚数_協会.Text = "0枚"
        lbl_枚数_組合.Text = "0枚"
        lbl_枚数_共済.Text = "0枚"
        lbl_枚数_往療内訳表.Text = "0枚"
        lbl_枚数_状態記入書.Text = "0枚"
        lbl_枚数_施術報告書.Text = "0枚"


        'フォームを表示
        Me.Show()
        ' Showing the form and pumping messages before the slow setup lets each later status-bar
        ' update actually appear.
        System.Windows.Forms.Application.DoEvents()

        'アプリケーションパス取得
        If GetAppPath() = -1 Then
            ' A result of -1 means no setup path, and End then stops the whole program, not just
            ' this form.
            MessageBox.Show("セットアップパスが取得できません", "セットアップ情報 不正", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        'データベース初期設定（INIファイル）
        ToolStripStatusLabel.Text = "INIファイル（DATA SOURCE） 読み込み中..."
        System.Windows.Forms.Application.DoEvents()

        Dim wDSN As New StringBuilder
        ' The capacity doubles as the buffer size passed to GetPrivateProfileString, so the NAME
        ' value read is limited to what fits in it; a missing key stops startup.
        wDSN.Capacity = 10

        GetPrivateProfileString("DATASOURCE", "NAME", "", wDSN, wDSN.Capacity, 環境INI_Path)

        If String.IsNullOrEmpty(wDSN.ToString) = True Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        'データベース接続
        ToolStripStatusLabel.Text = "データベース接続中..."
        System.Windows.Forms.Application.DoEvents()

        Try
            ' The file path is DATA_Path, then the INI data-source name as a folder, then the
            ' fixed file name; any failure while opening ends the program.
            Cnn = New System.Data.OleDb.OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;" &
                "DATA SOURCE=" & DATA_Path & wDSN.ToString & "\鍼フォニー.dat;" &
                "Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;")
            Cnn.Open()
            ' This one command object is reused for every query in the form by changing its
            ' CommandText.
            Cmd = Cnn.CreateCommand
        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf &
                "（" & ex.Message & "）", "エラー報告", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End Try

        '和暦対応
        CI_jaJP.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar

        'AddHandler
        AddHandler Chk_施術録表.CheckedChanged, AddressOf Chk_印刷物_CheckedChanged
        ' All eleven boxes share one handler, so any tick change recomputes the required sheet
        ' total.
        AddHandler Chk_施術録裏.CheckedChanged, AddressOf Chk_印刷物_CheckedChanged
        AddHandler Chk_国保.CheckedChanged, AddressOf Chk_印刷物_CheckedChanged
        AddHandler Chk_退職者.CheckedChanged, AddressOf Chk_印刷物_CheckedChanged
        AddHandler Chk_後高.CheckedChanged, AddressOf Chk_印刷物_CheckedChanged
        AddHandler Chk_協会.CheckedChanged, AddressOf Chk_印刷物_CheckedChanged
        AddHandler Chk_組合.CheckedChanged, AddressOf Chk_印刷物_CheckedChanged
        AddHandler Chk_共済.CheckedChanged, AddressOf Chk_印刷物_CheckedChanged
        AddHandler Chk_施術報告書.CheckedChanged, AddressOf Chk_印刷物_CheckedChanged
        AddHandler Chk_往療内訳表.CheckedChanged, AddressOf Chk_印刷物_CheckedChanged
        AddHandler Chk_状態記入書.CheckedChanged, AddressOf Chk_印刷物_CheckedChanged

        '管理マスタ呼び出し
        ToolStripStatusLabel.Text = " 管理マスタ・施術情報 取得中...しばらくお待ち下さい"
        System.Windows.Forms.Application.DoEvents()

        ' Only the first row of this query is used, and an empty result ends the program.
        Cmd.CommandText = "SELECT * FROM [Q_施術者]"
        Rdr = Cmd.ExecuteReader()
        If Rdr.HasRows = False Then
            Rdr.Close()
            ToolStripStatusLabel.Text = ""
            MessageBox.Show("【管理マスタ】に不備があります。システムを起動できません。", "エラー報告", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        'データセット
        Rdr.Read()

        ' 月度 is normalised to zero-padded yyyy/MM/dd text; the later cutoff checks compare it as a
        ' string, which orders correctly only in this fixed format.
        M月度 = Date.Parse(Rdr("月度")).ToString("yyyy/MM/dd")
        M会社名1 = Rdr("会社名1").ToString
        M会社名2 = Rdr("会社名2").ToString
        M最大距離 = CType(Rdr("最大距離"), Decimal)

        ' The era-year pattern depends on CI_jaJP having been given the Japanese calendar just
        ' above; the month is appended without padding.
        lbl_当月度.Text = " [ " & Date.Parse(M月度).ToString("ggy", CI_jaJP) & "年" & Date.Parse(M月度).Month.ToString & "月分 ]"

        ' When 機関ID is empty only the warning caption is set, and none of the M fields below are
        ' filled from the row.
        If String.IsNullOrEmpty(Rdr("機関ID").ToString) = True Then
            lbl_施術者名.Text = "？？施術者を確認して下さい"
        Else

            lbl_施術者名.Text = Rdr("施術者名").ToString
            M機関ID = CType(Rdr("機関ID"), Integer)
            M機関CD_マ = Rdr("機関ｺｰﾄﾞ").ToString
            ' The マ and 鍼 codes both take the same 機関ｺｰﾄﾞ column, as the two registration-number
            ' fields below both take 施術者登録番号.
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
            M保健所登録区分 = CType(Rdr("保健所登録区分"), Integer)
            M県番号 = Rdr("県番号").ToString
            M預金種別 = CType(Rdr("預金種別"), Integer)
            M金融機関名 = Rdr("金融機関名").ToString
            M金融機関種別 = CType(Rdr("金融機関種別"), Integer)
            M金融機関CD = Rdr("金融機関ｺｰﾄﾞ").ToString
            M支店名 = Rdr("支店名").ToString
            M支店種別 = CType(Rdr("支店種別"), Integer)
            M支店CD = Rdr("支店ｺｰﾄﾞ").ToString
            M口座番号 = Rdr("口座番号").ToString
            M口座名義人 = Rdr("口座名義人").ToString
            M口座名義金額ｶﾅ = Rdr("口座名義人ﾌﾘｶﾞﾅ").ToString
            ' A flag of 1 fills the 委任人 fields with the practitioner's own name, postcode and
            ' address instead of the separate 委任人 columns.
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
            M代理人預金種別 = CType(Rdr("代理人預金種別"), Integer)
            M代理人金融機関名 = Rdr("代理人金融機関名").ToString
            M代理人金融機関種別 = CType(Rdr("代理人金融機関種別"), Integer)
            M代理人金融機関CD = Rdr("代理人金融機関ｺｰﾄﾞ").ToString
            M代理人支店名 = Rdr("代理人支店名").ToString
            M代理人支店種別 = CType(Rdr("代理人支店種別"), Integer)
            M代理人支店CD = Rdr("代理人支店ｺｰﾄﾞ").ToString
            M代理人口座番号 = Rdr("代理人口座番号").ToString
            M代理人口座名義人 = Rdr("代理人口座名義人").ToString
            M代理人口座名義金額ｶﾅ = Rdr("代理人口座名義人ﾌﾘｶﾞﾅ").ToString

            M機関県外_県番号1 = Rdr("県外_機関県番号1").ToString
            M機関県外_県番号2 = Rdr("県外_機関県番号2").ToString
            M機関県外_機関CD1 = Rdr("県外_機関ｺｰﾄﾞ1").ToString
            M機関県外_機関CD2 = Rdr("県外_機関ｺｰﾄﾞ2").ToString

            Z_往療基準距離 = Rdr("往療基準距離")
            T_施術報告書交付料 = CType(Rdr("施術報告書交付料"), Decimal)

        End If
        Rdr.Close()

        Dim wIndex As Integer

        '従事施術者（9名分）管理マスタの領域確保初期化(念のため）
        For wIndex = 1 To 9
            ' Slots 1 to 9 are blanked so that names from an earlier load do not remain; slot 0 is
            ' the main practitioner.
            M従事施術者名(wIndex) = ""
        Next wIndex

        M従事施術者名(0) = M施術者名

        '施術所従事施術者情報
        Cmd.CommandText = "SELECT * FROM [M_機関（従事施術者）] WHERE 機関ID=" & M機関ID
        Rdr = Cmd.ExecuteReader()
        ' The flag is set only when rows exist; otherwise it keeps whatever value it already had.
        If Rdr.HasRows = True Then M従事施術者FLG = 1
        While Rdr.Read

            ' The row's IndexNo picks the array slot directly, so an IndexNo of 0 would replace
            ' the main practitioner name written just above.
            M従事施術者名(CType(Rdr("IndexNo"), Integer)) = Rdr("施術者名").ToString

        End While
        Rdr.Close()

        Dim w印刷様式 As Integer

        w印刷様式 = CType(余白設定読込("印刷様式", "PATTERN", 0), Integer)

        ' A stored 1 ticks データ, 2 ticks 施術, and any other value leaves the radio buttons as they
        ' were designed.
        If w印刷様式 = 1 Then   'データ
            rbtn_データ.Checked = True
        ElseIf w印刷様式 = 2 Then   '施術
            rbtn_施術.Checked = True
        Else        '標準
        End If

        'レセプト様式
        wレセプト様式 = 余白設定読込("レセプト様式", "TYPE", 0)
        If wレセプト様式 = 0 Then
            'もしも旧様式の時は
            lbl_連続印刷見出.Text &= " 【旧様式】"
            Btn_レセプト.Text &= "【旧様式】"
            Btn_様式用紙.Text &= vbCrLf & "【旧様式】"

            Btn_様式用紙連続.Text &= vbCrLf & "【旧様式】"

        End If

        '令和6年度9月月度以降改正施行
        If M月度 <= "2024/09/01" Then
            ' The cutoff month itself counts as old style here, while 往療内訳表 below is struck out
            ' only for months strictly after it.
            Btn_レセプト.Text &= "【旧様式】"
            lbl_連続印刷見出.Text &= " 【旧様式】"
        End If

        '令和6年度9月月度以降使用停止
        If M月度 <= "2024/09/01" Then
            Btn_様式用紙連続.Enabled = False
        End If

        '委任欄([宮崎版]ありなし)登録 非会員
        Mh委任欄氏名FLG = CType(余白設定読込("委任欄", "NAME", 0), Integer)

        '保険請求端数処理　登録（初期値）
        Dim w請求端数設定 As Double

        w請求端数設定 = 余白設定読込("保険請求端数処理", "DAY", 0)
        ' Only a stored value above -1 replaces the current rounding setting; -1 keeps it.
        If w請求端数設定 > -1 Then Z_保険端数処理_日 = CType(w請求端数設定, Integer)

        w請求端数設定 = 余白設定読込("保険請求端数処理", "MONTH", 0)
        If w請求端数設定 > -1 Then Z_保険端数処理_月 = CType(w請求端数設定, Integer)


        '患者情報読み込み・スクロールバー最大設定
        ToolStripStatusLabel.Text = " 患者情報 取得中...しばらくお待ち下さい"
        System.Windows.Forms.Application.DoEvents()

        Cmd.CommandText = "SELECT COUNT(患者ID) AS 件数 FROM [Q_連続印刷（個別印刷）]"

        Dim w件数 As Integer = CType(Cmd.ExecuteScalar, Integer)
        ' The scroll bar's maximum is the patient count, and the ValueChanged handler is run once
        ' for the starting position only when there is at least one patient.
        HScrollBar.Maximum = w件数

        If w件数 <> 0 Then
            HScrollBar_ValueChanged(HScrollBar, Nothing)
        End If

        ''*****************************************************************************************************
        ''*　令和6年9月月度　往療内訳表　使用停止
        ''******************************************************************************************************
        If M月度 > "2024/09/01" Then
            ' These controls stay disabled afterwards, because 印刷枚数 skips re-enabling this box for
            ' such months.
            Chk_往療内訳表.Enabled = False
            lbl_枚数_往療内訳表.Enabled = False
            Btn_往療内訳表.Enabled = False
            Chk_往療内訳表.Font = New Font(Chk_往療内訳表.Font, FontStyle.Strikeout)
            lbl_枚数_往療内訳表.Font = New Font(lbl_枚数_往療内訳表.Font, FontStyle.Strikeout)
            Btn_往療内訳表.Font = New Font(Btn_往療内訳表.Font, FontStyle.Strikeout)
        End If

        ToolStripStatusLabel.Text = " 印刷枚数 確認中...しばらくお待ち下さい"
        System.Windows.Forms.Application.DoEvents()

        印刷枚数()

        ToolStripStatusLabel.Text = ""
    End Sub

    Private Sub MyBase_KeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode

            Case Keys.Enter
                ' Enter inside txt_患者ID is left to that box instead of moving focus.
                If Me.ActiveControl Is txt_患者ID Then Exit Sub

                'ENTERキーでの移動処理
                e.Handled = True
                ' This moves forward through tab stops, including nested controls, and wraps from
                ' the last control back to the first.
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

            Case Keys.Escape
                '各フォームによって終了ボタン位置が異なるので注意すること！！！！                

                Btn_ESC.PerformClick()

            Case Keys.F1
                Btn_検索.PerformClick()
        End Select

    End Sub

    ''' <summary>
    ''' Releases the command and then the connection opened in Load, since they are held for the
    ''' form's whole life.
    ''' </summary>
    Private Sub MyBase_Frm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        'コマンドの解放
        If Cmd IsNot Nothing Then Cmd.Dispose()

        'データベースを閉じる
        If Cnn IsNot Nothing Then
            Cnn.Close()
            Cnn.Dispose()
        End If

        MyBase.Dispose()

    End Sub

    Private Sub Btn_ESC_Click(sender As Object, e As EventArgs) Handles Btn_ESC.Click
        Me.Close()
    End Sub

    Private Sub Chk_印刷物_CheckedChanged(ByVal Sender As Object, ByVal e As System.EventArgs)
        ' Sender is typed Object, so Checked and ForeColor are resolved late-bound at run time,
        ' which works for any CheckBox passed in.
        If Sender.Checked = True Then
            Sender.ForeColor = Color.MediumBlue
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If

        '必要 用紙枚数：チェックされた印刷物の枚数（lbl_枚数_○○）の合計
        Dim w必要枚数 As Integer = 0
        For Each wChk As CheckBox In 印刷物Chk()
            ' Mid from position 5 strips "Chk_", and Val takes the leading digits, so with 施術録表 at
            ' "12枚" and 国保 at "5枚" ticked the total is 17枚.
            If wChk.Checked Then w必要枚数 += Val(Me.Controls("lbl_枚数_" & Mid(wChk.Name, 5)).Text)
        Next
        lbl_必要枚数.Text = w必要枚数 & "枚"
    End Sub

    Private Sub Btn_チェックON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_チェックON.Click
        ' Only the enabled boxes: groups without patients, and 往療内訳表 after 2024/09, stay off.
        For Each wChk As CheckBox In 印刷物Chk()
            If wChk.Enabled Then wChk.Checked = True
        Next
    End Sub

    Private Sub Btn_チェックOFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_チェックOFF.Click
        ' Unlike checking ON, this also unticks disabled boxes.
        For Each wChk As CheckBox In 印刷物Chk()
            wChk.Checked = False
        Next
    End Sub

    ''' <summary>
    ''' The batch's sheets per printed item: the patients of this practitioner with 連続発行FLG=1 (each
    ''' claim group by M_保険種別.保険種別ｺｰﾄﾞ, 往療内訳表 those with 往療), and the rows the batch
    ''' modes of 施術報告書 / 状態記入書 build. Items without any are disabled and unticked.
    ''' </summary>
    Private Sub 印刷枚数()
        ' Every box starts at 0, so each label is rewritten even when the query returns no rows.
        Dim w枚数 As New Dictionary(Of CheckBox, Integer)
        For Each wChk As CheckBox In 印刷物Chk()
            w枚数(wChk) = 0
        Next

        Cmd.CommandText = "SELECT 保険種別ｺｰﾄﾞ, 往療種別 FROM [E_患者シート] WHERE (連続発行FLG=1) AND (機関ID=" & CStr(M機関ID) & ")"
        Rdr = Cmd.ExecuteReader
        Do While Rdr.Read
            ' Each patient row counts one front sheet and one back sheet of 施術録.
            w枚数(Chk_施術録表) += 1
            w枚数(Chk_施術録裏) += 1
            ' The code's position in レセプト保険種別CD picks the matching claim box; for example code 1
            ' is at index 2, which is Chk_後高. A code that is not in the list adds to no claim
            ' group.
            Dim wIndex As Integer = Array.IndexOf(レセプト保険種別CD, CInt(Rdr("保険種別ｺｰﾄﾞ")))
            If wIndex >= 0 Then w枚数(レセプト保険種別Chk()(wIndex)) += 1
            ' Only patients whose 往療種別 is 1 add a 往療内訳表 sheet.
            If Rdr("往療種別") = 1 Then w枚数(Chk_往療内訳表) += 1
        Loop
        Rdr.Close()

        ' The two builders add rows to repDataSet, which is cleared before so that only their rows
        ' are counted, and cleared after so that counting leaves no data behind.
        repDataSet.Clear()
        施術報告書データ作成("")
        状態記入書データ作成("")
        w枚数(Chk_施術報告書) = repDataSet.tbl施術報告書.Rows.Count
        w枚数(Chk_状態記入書) = repDataSet.tbl状態記入書.Rows.Count
        repDataSet.Clear()

        For Each wChk As CheckBox In w枚数.Keys
            Dim wLbl As Control = Me.Controls("lbl_枚数_" & Mid(wChk.Name, 5))
            wLbl.Text = w枚数(wChk) & "枚"
            ' Load has struck 往療内訳表 out for months after 2024/09.
            If wChk Is Chk_往療内訳表 AndAlso M月度 > "2024/09/01" Then Continue For
            ' A box and its label are enabled only with a count above zero, and a zero count also
            ' unticks the box.
            wChk.Enabled = (w枚数(wChk) > 0)
            wLbl.Enabled = (w枚数(wChk) > 0)
            If w枚数(wChk) = 0 Then wChk.Checked = False
        Next
        ' The counts under boxes already ticked may have changed.
        Chk_印刷物_CheckedChanged(Chk_施術録表, Nothing)
    End Sub

    ''' <summary>The batch's items in tab order, the claim groups last.</summary>
    Private Function 印刷物Chk() As CheckBox()
        ' The five fixed items come first, followed by the six claim boxes from レセプト保険種別Chk.
        Return {Chk_施術録表, Chk_施術録裏, Chk_施術報告書, Chk_往療内訳表, Chk_状態記入書}.Concat(レセプト保険種別Chk()).ToArray()
    End Function

    ''' <summary>The claim groups' boxes in tab order, and their M_保険種別.保険種別ｺｰﾄﾞ.</summary>
    Private Function レセプト保険種別Chk() As CheckBox()
        ' Position i here pairs with position i of レセプト保険種別CD, so both arrays must keep the same
        ' order and length.
        Return {Chk_国保, Chk_退職者, Chk_後高, Chk_協会, Chk_組合, Chk_共済}
    End Function
    ''' <summary>
    ''' In box order, the codes are 国保 2, 退職者 3, 後高 1, 協会 4, 組合 5 and 共済 7.
    ''' </summary>
    Private ReadOnly レセプト保険種別CD() As Integer = {2, 3, 1, 4, 5, 7}

End Class
