' Serves as the main menu: on load it checks the key with Rockey_READ, then 起動処理 reads the INI
' settings, picks the month's data folder and decides whether monthly update is allowed. Most
' buttons start separate programs by name or open dialogs. The expiry-list button opens an OLE DB
' connection into the shared Cnn/Cmd/Rdr and fills two tables of repDataSet through the two list
' methods. It then previews each table as a Crystal report. Closing the form closes the child
' programs and the connection.
Imports System.Data.OleDb
Imports System.IO
Imports System.Globalization

Public Class メインメニュー

#Region " P R I V A T E   D E C L A R A T I O N "
    ''' <summary>
    ''' Typed dataset that holds both report tables; it lives as long as the form and is cleared at
    ''' the start of each list run, so repeated clicks don't pile up rows.
    ''' </summary>
    Private repDataSet As New DataSet_期限切れリスト
#End Region

#Region " E V E N T "
    ' フォームロード
    Private Sub メインメニュー_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' 初期表示
        lbl_施術者名.Text = ""
        ' Show and DoEvents paint the form with the "starting" caption before the key check and
        ' INI reads, which can take a while.
        lbl_見出.Text = "鍼フォニー　起動中・・・"
        Show()
        Application.DoEvents()

        ' R O C K E Y 接続チェック
        If Rockey_READ() = -999 Then
            Close()
            Exit Sub
        End If
        起動処理()
    End Sub

    ' キー認証後の起動処理
    Friend Sub 起動処理()
        ' システムパスチェック
        Dim res As Integer = GetAppPath()
        ' GetAppPath must succeed first, since 環境INI_Path, VerINI_Path and DATA_Path are used
        ' below.
        If res = -1 Then
            MessageBox.Show("セットアップパスが取得できません。", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Close()
            Exit Sub
        End If

        Dim buf As New System.Text.StringBuilder
        ' The buffer capacity is also the size passed to GetPrivateProfileString, so a value read
        ' here can be at most that many characters.
        buf.Capacity = 10
        ' INIファイル存在チェックの為、必ず読み込み処理を行う。
        ' データベース名称取得
        GetPrivateProfileString("DATASOURCE", "NAME", "", buf, buf.Capacity, 環境INI_Path)
        ' An empty result means the key is missing or the INI could not be read, because the
        ' default passed in is "".
        If String.IsNullOrEmpty(buf.ToString) Then
            MessageBox.Show("INIファイル初期化に失敗しました。(DATASOURCE)", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Close()
            Exit Sub
        End If
        Dim dsname As String = buf.ToString

        ' 機関ｺｰﾄﾞ取得
        buf.Clear()
        GetPrivateProfileString("PERSON", "NO", "", buf, buf.Capacity, 環境INI_Path)
        If String.IsNullOrEmpty(buf.ToString) Then
            MessageBox.Show("INIファイル初期化に失敗しました。(PERSON)", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Close()
            Exit Sub
        End If
        ' Integer.Parse throws if PERSON/NO is not numeric, so this value must be digits only.
        M機関ID = Integer.Parse(buf.ToString())

        Dim pre As String = "",
            ver As String = ""

        ' 県版取得
        buf.Capacity = 10
        GetPrivateProfileString("SYSTEM", "PREFECTURE", "", buf, buf.Capacity, VerINI_Path)
        If Not String.IsNullOrEmpty(buf.ToString) Then
            pre = buf.ToString
        End If
        ' Any prefecture value other than these four leaves ver empty, and the label then shows
        ' only " Ver." and the number.
        Select Case pre
            Case "GIFU"
                ver = "岐阜県版"
            Case "ISHIKAWA"
                ver = "石川県版"
            Case "NAGANO"
                ver = "長野県版"
            Case "MIE"
                ver = "三重県版"
        End Select

        buf.Capacity = 10
        ' バージョン取得
        GetPrivateProfileString("SYSTEM", "VERSION", "", buf, buf.Capacity, VerINI_Path)
        If Not String.IsNullOrEmpty(buf.ToString) Then
            ' Substring(2) drops the first two characters of VERSION; a value shorter than two
            ' characters would throw here.
            lbl_Ver番号.Text = ver & " Ver." & buf.ToString.Substring(2)
        End If

        ' Switching CI_jaJP to the Japanese calendar makes its "ggg"/"y" formats give era name and
        ' era year, which 満年齢リスト作成 relies on for R年月.
        CI_jaJP.DateTimeFormat.Calendar = New JapaneseCalendar

        ' When the saved month folder is gone, startup stops here and the month-switch dialog is
        ' opened so the user can pick a valid month; 最終月度 is not set on this path.
        If Not Directory.Exists(DATA_Path & dsname) Then
            MessageBox.Show("データベース読み込みに失敗しました。(" & dsname & ")" & vbCrLf &
                            "月度を再設定して下さい。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            lbl_見出.Text = "鍼フォニー [ ** 月度不正 ** ]"
            Btn_月度切替.PerformClick()
            Exit Sub
        End If
        Dataフォルダ = dsname

        ' M月度情報取得
        If M管理取得() = False Then
            Close()
            Exit Sub
        End If

        ' The directory names are sorted and the last one is taken as the latest month, so month
        ' folder names must sort in time order as strings.
        Dim Ary() As String = Directory.GetDirectories(DATA_Path, "*", SearchOption.AllDirectories)
        Array.Sort(Ary)
        ' Kept as DATA_Path & its name, the form the comparisons below build (Mono joins the found
        ' paths with "/").
        最終月度 = DATA_Path & Path.GetFileName(Ary(Ary.Length - 1))
        ' Monthly update is offered only while the latest month is open; an older month disables
        ' the button.
        If (DATA_Path & dsname) <> 最終月度 Then
            Btn_月次更新.Enabled = False
        End If

        ' フォーム表示待ち
        Application.DoEvents()

        ' 起動レポートを先行起動し、システムの初動処理を早める
        Dim thread As New System.Threading.Thread(New System.Threading.ThreadStart(AddressOf CRThreadMethod))
        ' The report warm-up runs on a separate thread so the menu stays usable while Crystal
        ' Reports loads.
        thread.Start()
    End Sub

    ' Esc キーでシステム終了
    Private Sub MyBase_KeyDown(Sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Btn_システム終了.PerformClick()
        End Select
    End Sub

    ' システム終了処理
    Private Sub MyBase_Frm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' On Error Resume Next lets each later step run even if a child program is not running or
        ' the connection is already gone.
        On Error Resume Next
        ' アクティブな処理を終了
        Process_CloseMainWindow("E_患者シート")
        Process_CloseMainWindow("E_施術カレンダー入力")
        Process_CloseMainWindow("E_日計入力")
        Process_CloseMainWindow("E_連続印刷")
        Process_CloseMainWindow("E_集計印刷")
        Process_CloseMainWindow("E_様式印刷")
        ' DB 終了処理
        Cmd?.Dispose()
        If Cnn IsNot Nothing Then
            Cnn.Close()
            Cnn.Dispose()
        End If
        ' Dispose after closing frees the form's controls at once, since this is the last form the
        ' program shows.
        Dispose()
    End Sub

    ' レポート プレビュー　起動先処理
    Private Sub CRThreadMethod()
        Dim repPRE As New CR起動レポート
        ' Assigning a report to the viewer and disposing it right after only makes the report
        ' engine load ahead of real use.
        Preview_Frm.CrystalReportViewer.ReportSource = repPRE
        repPRE.Dispose()
    End Sub

    ' ボタン クリック処理
    Private Sub Btn_システム終了_Click(sender As Object, e As EventArgs) Handles Btn_システム終了.Click   ' システム終了
        Close()
    End Sub
    Private Sub Btn_患者シート入力_Click(sender As Object, e As EventArgs) Handles Btn_患者シート入力.Click
        ' The key is checked again before opening the patient sheet and calendar entry, so those
        ' two stay locked if the key is removed after startup.
        If Rockey_READ() <> -999 Then
            Process_Start("E_患者シート")
        End If
    End Sub
    Private Sub Btn_施術カレンダ_Click(sender As Object, e As EventArgs) Handles Btn_施術カレンダ.Click
        If Rockey_READ() <> -999 Then
            Process_Start("E_施術カレンダー入力")
        End If
    End Sub
    Private Sub Btn_日計表_Click(sender As Object, e As EventArgs) Handles Btn_日計表.Click
        Process_Start("E_日計入力")
    End Sub
    Private Sub Btn_連続印刷_Click(sender As Object, e As EventArgs) Handles Btn_連続印刷.Click
        Process_Start("E_連続印刷")
    End Sub
    Private Sub Btn_集計表_Click(sender As Object, e As EventArgs) Handles Btn_集計表.Click
        Process_Start("E_集計印刷")
    End Sub
    Private Sub Btn_月次更新_Click(sender As Object, e As EventArgs) Handles Btn_月次更新.Click
        If Rockey_READ() <> -999 Then
            If MessageBox.Show("「月次更新」を実行すると、鍼フォニーシステムは終了されます。" & vbCrLf &
                               "実行してもよろしいですか？", "月次更新", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                Exit Sub
            End If
            Application.DoEvents()
            ' The menu is closed before the update program starts, so this program is already
            ' shutting down when the update runs.
            Close()
            Process.Start(Exe_Path & "\" & "G_月次更新.exe")
        End If
    End Sub
    Private Sub Btn_様式印刷_Click(sender As Object, e As EventArgs) Handles Btn_様式印刷.Click
        Process_Start("E_様式印刷")
    End Sub
    Private Sub Btn_基本業務_Click(sender As Object, e As EventArgs) Handles Btn_基本業務.Click
        Dim frm As New 基本業務
        frm.Show()
        Me.Hide()
    End Sub
    Private Sub Btn_月度切替_Click(sender As Object, e As EventArgs) Handles Btn_月度切替.Click     ' 月度切替
        月度切替FLG = ""
        ' 月度リスト　表示
        Using frm As New 月度切替Dialog
            frm.ShowDialog(Me)
            frm.Dispose()
        End Using

        If Not String.IsNullOrEmpty(月度切替FLG) Then
            ' 最終月度チェック
            If (DATA_Path & 月度切替FLG) <> 最終月度 Then
                Btn_月次更新.Enabled = False
            Else
                Btn_月次更新.Enabled = True
            End If
        End If
    End Sub
    Private Sub Btn_施術者切替_Click(sender As Object, e As EventArgs) Handles Btn_施術者切替.Click     ' 施術者切替
        Using frm As New 施術者切替Dialog
            frm.ShowDialog(Me)
            frm.Dispose()
        End Using
    End Sub
    Private Sub Btn_バックアップ_Click(sender As Object, e As EventArgs) Handles Btn_バックアップ.Click
        Using frm As New バックアップDialog
            frm.ShowDialog(Me)
            frm.Dispose()
        End Using
    End Sub
    Private Sub Btn_期限切れリスト_Click(sender As Object, e As EventArgs) Handles Btn_期限切れリスト.Click   ' 期限切れリスト・各年齢到達者リスト
        repDataSet.Clear()

        Try
            ' The connection and command go into the shared Cnn and Cmd, which both list methods
            ' and FormClosed use.
            Cnn = New OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & DATA_Path & Dataフォルダ & "\鍼フォニー.dat" &
                                      ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            Cnn.Open()
            Cmd = Cnn.CreateCommand
        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。鍼フォニーを強制終了します。" & vbCrLf &
                            "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Close()
            End
        End Try

#Region "保険切れリスト"

        Dim YYYY As Integer
        Dim MM As Integer

        ' The two queries cover the two months after M月度; AddMonths carries the year, so month 12
        ' gives January and then February of the next year.
        YYYY = CInt(Date.Parse(M月度).AddMonths(1).ToString("yyyy"))
        MM = CInt(Date.Parse(M月度).AddMonths(1).ToString("MM"))

        Cmd.CommandText = "SELECT * FROM [Q_要加療期間期限切れリスト（同意）] WHERE (年=" & YYYY & ")" &
                                    " AND (月=" & MM & ")"

        期限切れリスト作成()
        YYYY = CInt(Date.Parse(M月度).AddMonths(2).ToString("yyyy"))
        MM = CInt(Date.Parse(M月度).AddMonths(2).ToString("MM"))
        Cmd.CommandText = "SELECT * FROM [Q_要加療期間期限切れリスト（同意）] WHERE (年=" & YYYY & ")" &
                                    " AND (月=" & MM & ")"
        期限切れリスト作成()

        If repDataSet.tbl期限切れリスト.Count = 0 Then
            Rdr.Close()
            MessageBox.Show("「要加療期間期限切れリスト」データはありません。", "印刷", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Dim report As New R要加療期間期限切れリスト
            report.SetDataSource(repDataSet)
            CRレポート名 = "要加療期間期限切れリスト"  ' レポート名設定
            Using frm As New Preview_Frm
                frm.CrystalReportViewer.ReportSource = report
                frm.CrystalReportViewer.Zoom(100)
                frm.ShowDialog(Me)
                frm.Dispose()
            End Using

            report.Dispose()
        End If

#End Region

#Region "満年齢65歳70歳75歳誕生リスト"

        ' Birth dates are compared as yyyyMMdd strings, which is why each bound is built from a
        ' year, a two-digit month and a day.
        Dim chk_year As Date = Date.Parse(M月度)
        Dim bef65,
            bef70,
            aft65,
            aft70,
            aft75,
            e_date As String

        ' For a given month M the 65 window runs from the 2nd of M to the 1st of M+1, 65 years
        ' back; 70 works the same way, and 75 takes the 1st to the 31st of M+1.
        bef65 = (chk_year.Year - 65).ToString & chk_year.ToString("MM") & "02"    ' 65歳(誕生月の前月) 開始
        bef70 = (chk_year.Year - 70).ToString & chk_year.ToString("MM") & "02"    ' 70歳(誕生月の前月) 開始
        chk_year = chk_year.AddMonths(1)
        aft65 = (chk_year.Year - 65).ToString & chk_year.ToString("MM") & "01"    ' 65歳(誕生月) 終了
        aft70 = (chk_year.Year - 70).ToString & chk_year.ToString("MM") & "01"    ' 70歳(誕生月) 終了
        aft75 = (chk_year.Year - 75).ToString & chk_year.ToString("MM") & "01"    ' 75歳(誕生月) 開始
        e_date = (chk_year.Year - 75).ToString & chk_year.ToString("MM") & "31"

        Cmd.CommandText = "SELECT * FROM [Q_要加療期間期限切れリスト（満年齢リスト）] WHERE (年月日 BETWEEN '" & bef65 & "' AND '" & aft65 & "') " &
                          "  OR (年月日 BETWEEN '" & bef70 & "' AND '" & aft70 & "') " &
                          "  OR (年月日 BETWEEN '" & aft75 & "' AND '" & e_date & "')"
        満年齢リスト作成(Date.Parse(M月度))

        ' The second pass moves every window one month later, using chk_year already set to M+1,
        ' and then M+2 for the upper bounds.
        bef65 = (chk_year.Year - 65).ToString & chk_year.ToString("MM") & "02"
        bef70 = (chk_year.Year - 70).ToString & chk_year.ToString("MM") & "02"
        chk_year = chk_year.AddMonths(1)
        aft65 = (chk_year.Year - 65).ToString & chk_year.ToString("MM") & "01"
        aft70 = (chk_year.Year - 70).ToString & chk_year.ToString("MM") & "01"
        aft75 = (chk_year.Year - 75).ToString & chk_year.ToString("MM") & "01"
        e_date = (chk_year.Year - 75).ToString & chk_year.ToString("MM") & "31"

        Cmd.CommandText = "SELECT * FROM [Q_要加療期間期限切れリスト（満年齢リスト）] WHERE (年月日 BETWEEN '" & bef65 & "' AND '" & aft65 & "') " &
                          "  OR (年月日 BETWEEN '" & bef70 & "' AND '" & aft70 & "') " &
                          "  OR (年月日 BETWEEN '" & aft75 & "' AND '" & e_date & "')"
        満年齢リスト作成(Date.Parse(M月度).AddMonths(1))

        If repDataSet.tbl満年齢リスト.Count = 0 Then
            Rdr.Close()
            MessageBox.Show("「満65歳、満70歳及び満75歳到達者」データはありません。", "印刷", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Dim report As New R満年齢リスト
            report.SetDataSource(repDataSet)
            CRレポート名 = "満65歳、満70歳及び満75歳到達者リスト"  ' レポート名設定
            Using frm As New Preview_Frm
                frm.CrystalReportViewer.ReportSource = report
                frm.CrystalReportViewer.Zoom(100)
                frm.ShowDialog(Me)
                frm.Dispose()
            End Using

            report.Dispose()
        End If

#End Region

        ' DB 終了処理
        Cmd.Dispose()
        ' The connection is closed only after both reports have been shown, because both queries
        ' share this one connection.
        Cnn.Close()
        Cnn.Dispose()
    End Sub
#End Region

#Region "メソッド"
    ' 期限切れリスト　リスト作成
    Private Sub 期限切れリスト作成()
        ' Reads whatever query is in Cmd.CommandText, so the caller must set the SQL before each
        ' call.
        Rdr = Cmd.ExecuteReader()

        Do While Rdr.Read()
            Dim dr As DataRow = repDataSet.tbl期限切れリスト.NewRow

            dr(0) = Rdr("患者ID")                                           ' 患者ID
            dr(1) = Rdr("患者名").ToString                                  ' 患者名
            dr(2) = Rdr("ﾌﾘｶﾞﾅ").ToString                                   ' ﾌﾘｶﾞﾅ
            dr(3) = Rdr("同意医師名").ToString                              ' 同意医師名
            dr(4) = Rdr("同意病院名").ToString                              ' 同意病院名
            ' G年月 joins the year with the month padded to two digits, so year Y and month 4 gives
            ' "Y04".
            dr("G年月") = Rdr("年").ToString & String.Format("{0:D2}", Rdr("月"))          ' 月度(グレゴリオ年月編集)
            dr("R年月") = Rdr("要加療月").ToString                          ' 月度(和暦年月編集)
            ' Month and day are joined as "4/05"-style text; the month is not padded, only the
            ' day.
            dr(7) = Rdr("月").ToString & "/" & String.Format("{0:D2}", Rdr("日"))           ' 月度(マッチング用月日編集)
            ' Rows without a 機関ID get ID 0 and a fixed "unknown practitioner" name, so no row is
            ' dropped for lacking one.
            dr(8) = IIf(String.IsNullOrEmpty(Rdr("機関ID").ToString), 0, Rdr("機関ID").ToString)   ' 施術者ID
            dr(9) = IIf(String.IsNullOrEmpty(Rdr("機関ID").ToString), "※施術者不明※", Rdr("@施術者名").ToString)   ' 施術者名

            repDataSet.tbl期限切れリスト.Rows.Add(dr)
        Loop
        Rdr.Close()
    End Sub
    ' 65、70、75歳到達者　リスト作成
    Private Sub 満年齢リスト作成(ByVal 基準月 As Date)
        Rdr = Cmd.ExecuteReader()

        Do While Rdr.Read()
            Dim dr As DataRow = repDataSet.tbl満年齢リスト.NewRow

            dr("患者ID") = Rdr("患者ID")                        ' 患者ID
            dr("患者名") = Rdr("患者名").ToString               ' 患者名
            dr("ﾌﾘｶﾞﾅ") = Rdr("ﾌﾘｶﾞﾅ").ToString                ' ﾌﾘｶﾞﾅ
            dr("生年月日") = Rdr("年号名").ToString & Rdr("和暦年").ToString & "年 " &
                            Rdr("月").ToString & "月 " & Rdr("日").ToString & "日"      ' 言語生年月日
            ' G年月 is the birthday month as two-digit year and month, taken from 基準月, not from the
            ' patient row.
            dr("G年月") = 基準月.AddMonths(+1).ToString("yyMM")         ' 誕生月年月(グレゴリオ年月編集)
            ' The era and era year come from CI_jaJP's Japanese calendar; the month part is
            ' formatted without leading zero.
            dr("R年月") = 基準月.AddMonths(+1).ToString("gggy", CI_jaJP) & 基準月.AddMonths(+1).ToString("年 M月")         ' 誕生月年月(和暦年月編集)
            dr("保険者番号") = Rdr("保険者番号").ToString       ' 保険者番号
            dr("被保険者証記号") = Rdr("被保険者証記号").ToString       ' 被保険者証記号
            dr("被保険者証番号") = Rdr("被保険者証番号").ToString       ' 被保険者証番号
            ' Age is the target year minus the birth year, less one if the birth month falls after
            ' the target month; target month 4 and birth month 5 gives one year less.
            dr("年齢") = 基準月.AddMonths(+1).Year - Rdr("年") - If(CInt(Rdr("月")) > 基準月.AddMonths(+1).Month, 1, 0)            ' 年齢
            dr("機関ID") = IIf(String.IsNullOrEmpty(Rdr("機関ID").ToString), 0, Rdr("機関ID").ToString)   ' 施術者ID
            dr("施術者名") = IIf(String.IsNullOrEmpty(Rdr("機関ID").ToString), "※施術者不明※", Rdr("@施術者名").ToString)   ' 施術者名

            repDataSet.tbl満年齢リスト.Rows.Add(dr)
        Loop
        ' The reader is closed each time so the next ExecuteReader on the shared connection can
        ' open a new one.
        Rdr.Close()
    End Sub
#End Region

End Class
