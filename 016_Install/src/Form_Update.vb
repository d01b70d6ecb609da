' Upgrades an installed system in place, one month database at a time, then refreshes its program
' files. The start button walks every subfolder of the installation's Data folder, opens the
' Access database inside it through the ACE OLE DB provider, reads that month into M月度 and runs
' the Ver methods oldest first; each one alters tables, refills fee tables and rebuilds views. The
' Ver methods share the Cnn, Cmd and uCmd fields and M月度, so they only work while the loop has a
' folder's connection open. After the databases, INI defaults are written, read-only attributes
' are cleared and files are copied over the installation. Load and Shown gate the run on a
' readable setup path and a GIFU prefecture entry, and an optional COM voice object announces each
' stage.
Imports System.Data.OleDb
Imports System.IO
Imports System.Text
Imports Install_アップデート.Module_UPDATE


Public Class アップデート
    ''' <summary>
    ''' Month of the database being upgraded, reloaded from M_管理.月度 for each folder. The Ver methods
    ''' format it as yyyyMM and compare the text, which orders correctly because the width is fixed:
    ''' "202408" &gt;= "202406" holds. If a folder's M_管理 has no rows, the field keeps the value
    ''' from the previous folder.
    ''' </summary>
    Dim M月度 As Date

    ''' <summary>
    ''' Replaced with a new connection for each month folder and closed at the end of that folder's
    ''' pass. FormClosed closes it again in case the loop was left early.
    ''' </summary>
    Private Cnn As OleDbConnection      'コネクション 
    ''' <summary>
    ''' The command every Ver method uses for ALTER, UPDATE, INSERT and most of its SELECT readers.
    ''' Because one command is reused, each parameterised statement clears Parameters afterwards so
    ''' the next statement starts with none.
    ''' </summary>
    Private Cmd As OleDbCommand         'コマンド 
    ''' <summary>
    ''' A second command on the same connection. Ver210301 reads patients through this one while Cmd
    ''' runs an UPDATE for each row, so the reader never has to share a command with the statements
    ''' it drives.
    ''' </summary>
    Private uCmd As OleDbCommand        '更新用
    ''' <summary>
    ''' Late-bound COM object, left Nothing when its class is not registered. Every use is guarded
    ''' by an IsNot Nothing check, so the updater runs silently on machines without it.
    ''' </summary>
    Private pVoice                      '音声案内

    ''' <summary>
    ''' Runs before the form is first shown. It stops the application when the setup path cannot be
    ''' found, creates the voice object if one is available, and enables both buttons.
    ''' </summary>
    Private Sub MyBase_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Showing the form and pumping messages here lets the window paint before the voice prompt
        ' below is spoken and waited on.
        Show()
        Application.DoEvents()

        'セットアップパス取得
        If GetAppPath() = -1 Then
            ' GetAppPath returning -1 means there is no setup path. End then stops the whole
            ' process immediately, so no later Load step, Shown handler or button can run without
            ' a path.
            MessageBox.Show("セットアップパスが取得できません。", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        '音声案内
        If My.Computer.Registry.GetValue("HKEY_CLASSES_ROOT\VbPCTK.Voice", "", Nothing) IsNot Nothing Then
            ' The object is created only when its ProgID key exists under HKEY_CLASSES_ROOT. This
            ' avoids a CreateObject failure on machines without the component.
            pVoice = CreateObject("VbPCTK.Voice")
            pVoice.Cancel()
            pVoice.Go("シンフォニー アップデートを開始しました")
            pVoice.BusyWait()
        End If

        ' Both buttons are enabled only once Load has got this far. The start handler disables
        ' them again while it works.
        ToolStripStatusLabel.Text = ""
        Btn_中断.Enabled = True
        Btn_開始.Enabled = True

    End Sub

    ''' <summary>
    ''' Runs after Load, once the form is on screen. It refuses to go on unless the version INI
    ''' names the GIFU prefecture.
    ''' </summary>
    Private Sub アップデート_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        ' Runs before the prefecture check, so it also happens when the check then closes the
        ' form.
        Process_CloseMainWindow("鍼フォニー")

        '県名取得
        Dim 県名 As String = ""
        Dim ret As Long

        Dim sSubKey As New StringBuilder
        ' GetPrivateProfileString writes at most Capacity characters including the terminator, so
        ' up to 9 characters of the value arrive. "GIFU" fits in full; anything longer than 9
        ' characters is cut.
        sSubKey.Capacity = 10

        ' Reads key PREFECTURE in section SYSTEM of the version INI. The empty default means a
        ' missing key leaves the buffer empty, and 県名 stays "".
        ret = GetPrivateProfileString("SYSTEM", "PREFECTURE", "", sSubKey, sSubKey.Capacity, VerINI_Path)

        If Not String.IsNullOrEmpty(sSubKey.ToString) Then
            県名 = sSubKey.ToString
        End If

        ' Any value other than exactly "GIFU", including a missing key, closes the form. The
        ' comparison is case-sensitive under the default binary text comparison.
        If 県名 <> "GIFU" Then
            MessageBox.Show("このシステムは【岐阜県バージョン】ではありません。" & vbCrLf & "アップデートは終了します。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Releases the last connection and command when the form closes, whether the update finished,
    ''' failed or was cancelled. uCmd is not touched here.
    ''' </summary>
    Private Sub MyBase_Frm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        'アンロード前　コレクション初期化

        If Not (Cmd Is Nothing) Then Cmd.Dispose()
        If Not (Cnn Is Nothing) Then
            Cnn.Close()
            Cnn.Dispose()
        End If

        ' Disposing the form here ends the update tool's window resources along with the data
        ' objects above.
        Dispose()

    End Sub


    '--------------------------------------------------------------------------------
    '　機能：項目クリック時処理
    '　引数：sender   オブジェクト
    '　　　：e        イベントクラス
    '　戻値：なし
    '--------------------------------------------------------------------------------
    Private Sub Btn_中断_Click(sender As Object, e As EventArgs) Handles Btn_中断.Click

        ' Answering No keeps the form open with both buttons still usable; Yes closes the form and
        ' nothing further runs.
        If MessageBox.Show("アップデートを中断しても　よろしいですか？", "アップデート", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then Exit Sub
        Me.Close()

    End Sub

    Private Sub Btn_開始_Click(sender As Object, e As EventArgs) Handles Btn_開始.Click

        ' Upgrades every month database under the installation's Data folder. It then writes print
        ' settings to the INI file and copies the Exe, Reports and SysRestore files from this
        ' tool's folder over the installed ones.
        If MessageBox.Show("アップデートを開始しますが　よろしいですか？", "アップデート開始", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then Exit Sub
        ' Disabling both buttons stops a second click from starting another run or closing the
        ' form mid-way. Application.DoEvents is called later in this handler, so clicks would
        ' otherwise be processed during the work.
        Btn_中断.Enabled = False
        Btn_開始.Enabled = False
        Try

        Dim sAppPath As String
        ' The installation folder comes from HKLM under ApplicationPath. GetValue returns Nothing
        ' when the key or value is missing, and the run then stops before any database is touched.
        Dim oAppPath As Object = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\FOREST\鍼フォニー.net", "ApplicationPath", Nothing)
        If oAppPath Is Nothing Then
            MessageBox.Show("エラーが発生しました　鍼フォニー アップデートを中断します" & vbCrLf & "鍼フォニーサポートまでご連絡下さい" & vbCrLf & "（鍼フォニーレジストリ取得失敗）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            Exit Sub
        End If
        ' The path must end in "\" because folder names are appended to it directly; "C:\App"
        ' becomes "C:\App\", then "C:\App\Data".
        If Strings.Right(CStr(oAppPath), 1) <> "\" Then
            oAppPath &= "\"
        End If
        sAppPath = CStr(oAppPath)

        ' Default used when VERSION is missing or empty. Every threshold below is greater than it,
        ' so every Ver step runs in that case.
        Dim VerStr As String = "00000000"

        '現在バージョン取得
        Dim ret As Long
        Dim sSubKey As New StringBuilder
        sSubKey.Capacity = 10

        ' Reads key VERSION in section SYSTEM as yyyyMMdd text. It is read once, before the loop,
        ' so every month folder receives the same set of steps.
        ret = GetPrivateProfileString("SYSTEM", "VERSION", "", sSubKey, sSubKey.Capacity, VerINI_Path)

        If Not String.IsNullOrEmpty(sSubKey.ToString) Then
            VerStr = sSubKey.ToString
        End If

        '音声案内
        If pVoice IsNot Nothing Then
            pVoice.Cancel()
            pVoice.Go("データの更新を実行しています" & Chr(&HFE) & "しばらくお待ちください")
            pVoice.BusyWait()
        End If

        ' Each subfolder of Data is treated as a month database; folder names are not filtered, so
        ' any subfolder there must contain the expected database file.
        Dim DirInfo As DirectoryInfo = New DirectoryInfo(sAppPath & "Data")

        For Each InfInfo As DirectoryInfo In DirInfo.GetDirectories
            ' The label shows the first four characters as the year and the next two as the month.
            ' A folder named "202410" displays " [2024年10月分]".
            ToolStripStatusLabel.Text = " [" & Mid(InfInfo.Name, 1, 4) & "年" & Mid(InfInfo.Name, 5, 2) & "月分]　データ更新中..."
            Application.DoEvents()

            ' conStr is the month folder; the database file name is appended to it in the
            ' connection string.
            Dim conStr As String = sAppPath & "Data\" & InfInfo.Name
            Try
                ' Each month folder under Data holds its own database file, opened on its own
                ' connection, which is closed after the steps.
                Cnn = New OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & conStr & "\鍼フォニー.dat;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
                ' A missing or locked database file makes Open throw, which the Catch below turns
                ' into a message and a full stop.
                Cnn.Open()
                Cmd = Cnn.CreateCommand()
                uCmd = Cnn.CreateCommand()
            Catch ex As Exception
                ' The run stops at the failing folder. Folders processed earlier stay upgraded,
                ' and no INI writes or file copies happen.
                MessageBox.Show("エラーが発生しました　鍼フォニーアップデートを中断します" & vbCrLf & "鍼フォニーサポートまでご連絡下さい" & vbCrLf & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Close()
                Exit Sub
            End Try

            ' The month is read before any Ver step because several steps pick different fee
            ' values or data rewrites by it.
            Cmd.CommandText = "SELECT 月度 FROM [M_管理]"
            Rdr = Cmd.ExecuteReader()
            If Rdr.HasRows Then
                Rdr.Read()
                ' Only the first row of M_管理 is used, so its 月度 decides the month for the whole
                ' database.
                M月度 = Date.Parse(Rdr("月度")).ToString("yyyy/MM/dd")
            End If
            Rdr.Close()

            ' The string comparison works because both sides are 8-digit yyyyMMdd text. With
            ' VERSION "20210501", the steps from Ver210501 onward run and Ver200801 through
            ' Ver210301 are skipped. The order matters: older steps still write the columns 料金,
            ' 鍼料金 and 鍼灸施術ｺｰﾄﾞ, which Ver241001 later copies out and drops.
            If VerStr < "20200801" Then Ver200801()
            If VerStr < "20201201" Then Ver201201()     '施術報告書統計追加
            If VerStr < "20210301" Then Ver210301()
            If VerStr < "20210501" Then Ver210501()     '委任申請者
            If VerStr < "20210701" Then Ver210701()
            If VerStr < "20220601" Then Ver220601()     '申請者名
            If VerStr < "20241001" Then Ver241001()     '令和6年10月改定

            ' The commands and connection are released before the next folder is opened, so the
            ' loop never holds more than one database open.
            Cmd.Dispose()
            uCmd.Dispose()
            Cnn.Close()
            Cnn.Dispose()
        Next

        Dim DecNo As String
        Dim Frame As String

        Frame = "保険請求端数処理"
        DecNo = "DAY"
        ' The first argument is the section and the second the key. DAY in 保険請求端数処理 is set to 2
        ' only when reading it gives a negative result; an existing value is kept.
        If 余白設定読込(Frame, DecNo, 0) < 0 Then
            ret = WritePrivateProfileString("保険請求端数処理", "DAY", 2, 余白INI_Path)
        End If

        ' The variable names are swapped compared with the block above, but the call still passes
        ' the section first and MONTH second. MONTH defaults to 1 only when it is missing.
        DecNo = "保険請求端数処理"
        Frame = "MONTH"
        If 余白設定読込(DecNo, Frame, 0) < 0 Then
            ret = WritePrivateProfileString("保険請求端数処理", "MONTH", 1, 余白INI_Path)
        End If

#Disable Warning BC42016 ' 暗黙的な型変換 'Long' から 'Integer' へ
        ' Unlike the two keys above, レセプト様式 TYPE is written unconditionally, so any earlier
        ' setting becomes "1".
        w_RC = WritePrivateProfileString("レセプト様式", "TYPE", "1", 余白INI_Path)
#Enable Warning BC42016 ' 暗黙的な型変換 'Long' から 'Integer' へ

        '音声案内
        If pVoice IsNot Nothing Then
            pVoice.Cancel()
            pVoice.Go("ファイルの更新をしています" & Chr(&HFE) & "しばらくお待ちください")
            pVoice.BusyWait()
        End If

        ToolStripStatusLabel.Text = " ファイル更新中(読取属性の変更)..."
        Application.DoEvents()

        'ファイル更新の前に指定フォルダ配下の読み取り属性を解除
        Dim ExeDir As DirectoryInfo = New DirectoryInfo(sAppPath & "Exe")
        ' Targets are made writable before copying. An overwrite onto a read-only file would throw
        ' and abort the run through the outer Catch.
        RemoveReadonlyAttribute(ExeDir)
        Dim RepDir As DirectoryInfo = New DirectoryInfo(sAppPath & "Reports")
        RemoveReadonlyAttribute(RepDir)
        Dim SysDir As DirectoryInfo = New DirectoryInfo(sAppPath & "SysRestore")
        RemoveReadonlyAttribute(SysDir)

        ToolStripStatusLabel.Text = " Exeファイル更新中..."
        Application.DoEvents()

        'ファイル更新　Exeフォルダの中のファイル
        Dim di As DirectoryInfo = New DirectoryInfo(My.Application.Info.DirectoryPath & "\Exe")
        ' Only files directly in the folder are copied; subfolders of the source are not. Each
        ' copy overwrites a target of the same name.
        For Each fi As FileInfo In di.GetFiles
            My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\Exe\" &
                              fi.Name, sAppPath & "Exe\" & fi.Name, True)
        Next

        ToolStripStatusLabel.Text = " Reportsファイル更新中..."
        Application.DoEvents()

        'ファイル更新　Reports
        Dim dr As DirectoryInfo = New DirectoryInfo(My.Application.Info.DirectoryPath & "\Reports")
        ' Same overwrite copy for report files, with the same top-level-only rule as the Exe
        ' folder.
        For Each fr As FileInfo In dr.GetFiles
            My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\Reports\" &
                              fr.Name, sAppPath & "Reports\" & fr.Name, True)
        Next

        ToolStripStatusLabel.Text = " SysRestoreファイル更新中..."
        Application.DoEvents()

        'ファイル更新　SysRestore
        Dim ds As DirectoryInfo = New DirectoryInfo(My.Application.Info.DirectoryPath & "\SysRestore")
        ' Same overwrite copy for SysRestore files. That folder is not cleared again after
        ' copying, unlike Exe and Reports below.
        For Each fs As FileInfo In ds.GetFiles
            My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\SysRestore\" &
                              fs.Name, sAppPath & "SysRestore\" & fs.Name, True)
        Next

        ToolStripStatusLabel.Text = " ファイル更新中(読取属性の変更)..."
        Application.DoEvents()

        ' A second pass clears read-only attributes the copied files brought over from their
        ' sources, so the next update can overwrite them again.
        RemoveReadonlyAttribute(ExeDir)
        RemoveReadonlyAttribute(RepDir)

        ToolStripStatusLabel.Text = ""
        ' Reached only when every folder and every copy succeeded; the form then closes itself.
        MessageBox.Show("アップデートが完了しました" & vbCrLf & "シンフォニーを起動し　正常動作を確認して下さい", "完了報告", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()
        Catch
            ' A step that throws leaves the form open, so its buttons work again.
            Btn_中断.Enabled = True
            Btn_開始.Enabled = True
            Throw
        End Try

    End Sub

    '　読み取り属性を解除させる
    Public Shared Sub RemoveReadonlyAttribute(dirInfo As DirectoryInfo)
        ' Walks a folder tree depth first, making the folder, each file in it and every subfolder
        ' writable. A missing folder makes the attribute access throw, so callers need an existing
        ' path.
        If (dirInfo.Attributes And FileAttributes.ReadOnly) = FileAttributes.ReadOnly Then
            ' Assigning Normal replaces every attribute, so a hidden, system or archive flag on
            ' the item is cleared as well, not just ReadOnly.
            dirInfo.Attributes = FileAttributes.Normal
        End If
        '　このフォルダのファイルをすべて解除する
        Dim fileInfo As FileInfo
        For Each fileInfo In dirInfo.GetFiles()
            If (fileInfo.Attributes And FileAttributes.ReadOnly) = FileAttributes.ReadOnly Then
                fileInfo.Attributes = FileAttributes.Normal
            End If
        Next
        '　サブフォルダに対して再帰的に呼び出す
        Dim subDirInfo As DirectoryInfo
        ' Recursion depth follows the folder nesting depth. Each level lists its own files and
        ' subfolders once.
        For Each subDirInfo In dirInfo.GetDirectories()
            RemoveReadonlyAttribute(subDirInfo)
        Next
    End Sub

    ''' <summary>
    ''' Speaks a hint whenever the start button gets focus. Cancel stops any prompt still being
    ''' spoken, and no BusyWait follows, so focus changes are not held up.
    ''' </summary>
    Private Sub Btn_開始_GotFocus(sender As Object, e As EventArgs) Handles Btn_開始.GotFocus
        'フォーカス取得
        If pVoice IsNot Nothing Then
            pVoice.Cancel()
            pVoice.Go("アップデート開始" & Chr(&HFE) & "Enterキーでアップデートを開始します")
        End If

    End Sub

    ''' <summary>
    ''' Same focus hint for the cancel button, again without waiting for speech to finish.
    ''' </summary>
    Private Sub Btn_中断_GotFocus(sender As Object, e As EventArgs) Handles Btn_中断.GotFocus
        'フォーカス取得
        If pVoice IsNot Nothing Then
            pVoice.Cancel()
            pVoice.Go("中断" & Chr(&HFE) & "Enterキーでアップデートを終了します")
        End If

    End Sub

    ''' <summary>
    ''' Turns a reader value into a fee, using the default only for DBNull. A value of 0 is returned
    ''' as 0, not replaced.
    ''' </summary>
    Private Function FeeOrDefault(value As Object, defaultFee As Integer) As Integer
        ' Only DBNull falls back; any non-null value goes through CInt, so a non-numeric value
        ' would throw.
        If IsDBNull(value) Then Return defaultFee
        Return CInt(value)
    End Function

    '------------------------------------------------------------------------------
    '　バージョン番号　20241001
    '------------------------------------------------------------------------------
    Private Sub Ver241001()

        '総括用　代理人名の会長を強制改行
        Dim Idx As Integer = 0
        ' Ver241001 rebuilds the data for the newest step: agent names, insurance abbreviations,
        ' 31 daily visit columns, fee tables keyed by 術数 and new views. It runs on each month
        ' database, and parts depend on M月度: 202410 and the other months convert the 同一建物 data
        ' differently, months before 202406 keep their old fees, and 202406–202409 and 202410
        ' onward get fixed fee sets.
        Dim Moji As String = ""
        Dim Name1 As String
        Dim Name2 As String

        ' Every M_機関 row's name is read, and the UPDATE below changes only the rows that hold that
        ' name.
        Dim Names As New List(Of String)
        ' All names are buffered before any UPDATE, because the reader runs on Cmd and the same
        ' command then carries the updates.
        Cmd.CommandText = "SELECT 代理人名 FROM [M_機関]"
        Rdr = Cmd.ExecuteReader()
        Do While Rdr.Read()
            Names.Add(Rdr("代理人名").ToString)
        Loop
        Rdr.Close()

        For Each Moji In Names
            ' Names that already contain a line break are left alone, so running this step again
            ' does not split a name twice.
            Idx = Moji.IndexOf(vbCrLf, 0)
            If Idx < 0 Then

                Idx = Moji.IndexOf("会長", 0)    '会長の前で強制改行
                ' Idx > 0 requires text before 会長. For "ＸＹ 会長ＺＺ", Idx is 3, Name1 is "ＸＹ" after
                ' Trim, Name2 is "会長ＺＺ", and the stored name becomes "ＸＹ" CrLf "会長ＺＺ". A name that
                ' starts with 会長 is skipped.
                If Idx > 0 Then
                    Name1 = Moji.Substring(0, Idx).Trim
                    Name2 = Moji.Substring(Idx, Moji.Length - Idx).Trim
                    ' Matching on the old name updates every row with that name at once; a
                    ' duplicate later in the list then finds no row left to change.
                    Cmd.CommandText = "UPDATE [M_機関] SET 代理人名=? WHERE (代理人名=?)"
                    Cmd.Parameters.AddWithValue("@代理人名", Name1 & vbCrLf & Name2)
                    ' OleDb binds ? markers by position, so the new name is added first and the
                    ' old name second, in the order of the markers in the SQL.
                    Cmd.Parameters.AddWithValue("@旧代理人名", Moji)
                    Cmd.ExecuteNonQuery()
                    Cmd.Parameters.Clear()
                End If

            End If
        Next

        Try
            ' Each ADD COLUMN sits in its own Try so an error, such as the column already existing
            ' on a rerun, is cleared and the next step still runs.
            Cmd.CommandText = "ALTER TABLE [M_保険種別] ADD COLUMN [ﾚｾﾌﾟﾄ施術者番号]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Try
            Cmd.CommandText = "ALTER TABLE [M_保険種別] ADD COLUMN [ﾚｾﾌﾟﾄ支払機関]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Try
            Cmd.CommandText = "ALTER TABLE [M_保険種別] ADD COLUMN [ﾚｾﾌﾟﾄ保種略称] Varchar(4)"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        ' Rows that already existed can hold Null in the new columns; these UPDATEs set them to 0
        ' so later views and reads see numbers.
        Cmd.CommandText = "UPDATE [M_保険種別] SET ﾚｾﾌﾟﾄ施術者番号=0 WHERE (ﾚｾﾌﾟﾄ施術者番号 Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [M_保険種別] SET ﾚｾﾌﾟﾄ支払機関=0   WHERE (ﾚｾﾌﾟﾄ支払機関 Is Null)"
        Cmd.ExecuteNonQuery()
        ' Fixed receipt abbreviations are set by 保険種別ｺｰﾄﾞ. Codes 5 and 6 both get '組合', and codes
        ' 4 and 8 onward are not touched.
        Cmd.CommandText = "UPDATE [M_保険種別] SET ﾚｾﾌﾟﾄ保種略称='後高' WHERE (保険種別ｺｰﾄﾞ=1)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [M_保険種別] SET ﾚｾﾌﾟﾄ保種略称='国保' WHERE (保険種別ｺｰﾄﾞ=2)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [M_保険種別] SET ﾚｾﾌﾟﾄ保種略称='退職' WHERE (保険種別ｺｰﾄﾞ=3)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [M_保険種別] SET ﾚｾﾌﾟﾄ保種略称='組合' WHERE (保険種別ｺｰﾄﾞ=5)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [M_保険種別] SET ﾚｾﾌﾟﾄ保種略称='組合' WHERE (保険種別ｺｰﾄﾞ=6)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [M_保険種別] SET ﾚｾﾌﾟﾄ保種略称='共済' WHERE (保険種別ｺｰﾄﾞ=7)"
        Cmd.ExecuteNonQuery()

        Try
            Cmd.CommandText = "ALTER TABLE [M_印刷設定] ADD COLUMN [施術者番号]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Cmd.CommandText = "UPDATE [M_印刷設定] SET 施術者番号=0 WHERE (施術者番号 Is Null)"
        Cmd.ExecuteNonQuery()

        Try
            Cmd.CommandText = "ALTER TABLE [M_まる福] ADD COLUMN [申請者FLG]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Cmd.CommandText = "UPDATE [M_まる福] SET 申請者FLG=0 WHERE (申請者FLG Is Null)"
        Cmd.ExecuteNonQuery()
        ' Abbreviations are matched on the type name text, so only rows whose 種別名 is exactly one
        ' of these four strings change.
        Cmd.CommandText = "UPDATE [M_まる福] SET 略称='乳' WHERE (種別名='乳児')"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [M_まる福] SET 略称='重' WHERE (種別名='重度障害者')"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [M_まる福] SET 略称='母' WHERE (種別名='母子家庭')"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [M_まる福] SET 略称='父' WHERE (種別名='父子家庭')"
        Cmd.ExecuteNonQuery()

        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート] ADD COLUMN [施術所特別地域FLG]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート] ADD COLUMN [要介護度] Varchar(1)"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Cmd.CommandText = "UPDATE [E_患者シート] SET 施術所特別地域FLG=0 WHERE (施術所特別地域FLG Is Null)"
        Cmd.ExecuteNonQuery()

        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [業務上その他]  Varchar(12)"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET 業務上その他='' WHERE (業務上その他 Is Null)"
        Cmd.ExecuteNonQuery()
        ' Runs on every pass: each row with 業務上外第三者=1 gets 業務上その他 '不詳', replacing whatever it
        ' held.
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET 業務上その他='不詳' WHERE (業務上外第三者=1)"
        Cmd.ExecuteNonQuery()

        Dim i As Integer = 1
        Do
            Try
                ' The loop runs for i = 1 to 31, adding one column per day of the month. A column
                ' that already exists raises an error that is cleared, and the loop moves on.
                Cmd.CommandText = "ALTER TABLE [E_患者シート（施術）] ADD COLUMN [訪問施術" & i.ToString & "] smallint DEFAULT 0"
                Cmd.ExecuteNonQuery()
            Catch ex As Exception
                Err.Clear()
            End Try
            i += 1
        Loop While i <= 31

        i = 1
        Do
            ' Null days become 0 so the day-by-day updates below compare and set plain numbers.
            Cmd.CommandText = "UPDATE [E_患者シート（施術）] SET [訪問施術" & i.ToString & "]=0 WHERE ([訪問施術" & i.ToString & "] Is Null)"
            Cmd.ExecuteNonQuery()
            i += 1
        Loop While i <= 31


        ' Both branches read the 同一建物 columns, so this conversion must happen before those columns
        ' are dropped below.
        Select Case M月度.ToString("yyyyMM")
            Case "202410"

                ' For 202410, a day counts as a visit (1) when it has a previous-house name and a
                ' 同一建物 value of 0 or more; the patient loop below then resets some of those days
                ' to 0.
                For i = 1 To 31
                    Try
                        Cmd.CommandText = "UPDATE [E_患者シート（施術）] SET [訪問施術" & i.ToString & "]=1 WHERE ([前患家名" & i.ToString & "]<>'') AND [同一建物" & i.ToString & "]>=0"
                        Cmd.ExecuteNonQuery()
                    Catch ex As Exception
                        Err.Clear()
                        ' The first failing day ends the whole 202410 branch, including the
                        ' patient loop below, which then never runs.
                        Exit Select
                    End Try
                Next

                ' Patient IDs are buffered before any update because the reader runs on Cmd. An
                ' empty entry marks the end of the list, which holds at most 10,000 IDs.
                Dim PatientIDArray(9999) As String
                Dim j As Integer, ret As Integer

                For j = 0 To PatientIDArray.Length - 1
                    PatientIDArray(j) = ""
                Next

                ret = 0
                ' The patient list comes from the view Q_連続印刷（枚数確認）, one ID per row.
                Cmd.CommandText = "SELECT 患者ID FROM [Q_連続印刷（枚数確認）]"
                Rdr = Cmd.ExecuteReader()
                Do While Rdr.Read()
                    PatientIDArray(ret) = Rdr("患者ID").ToString
                    ret += 1
                Loop
                Rdr.Close()

                ' Stops at the first empty slot, which is the first index the reader never filled.
                For j = 0 To PatientIDArray.Length - 1
                    ret = 0
                    If PatientIDArray(j) = "" Then Exit For

                    ' A fresh array of 1,000 empty strings is built for each patient; an empty
                    ' entry ends the name list, as with the ID array.
                    Dim ArrayIchiban(999) As String
                    For m As Integer = 0 To ArrayIchiban.Length - 1
                        ArrayIchiban(m) = ""
                    Next

                    ' Collects the patient's previous-house names from visit rows whose distance
                    ' is 0. A day whose 前患家名 matches one of them is reset below.
                    Cmd.CommandText = "SELECT 前患家名 FROM [E_患者シート（往療）] WHERE (患者ID=?) AND (距離=0)"
                    Cmd.Parameters.AddWithValue("@患者ID", PatientIDArray(j))
                    Rdr = Cmd.ExecuteReader()
                    Do While Rdr.Read()
                        ArrayIchiban(ret) = Rdr("前患家名").ToString
                        ret += 1
                    Loop
                    Rdr.Close()
                    Cmd.Parameters.Clear()

                    ' Each of the 31 days gets its own UPDATE, because the day number is part of
                    ' the column names.
                    For No As Integer = 1 To 31

                        '1件目にある住所は削除
                        Dim strSQL As String = ""
                        ' The patient ID is added first to match the first ? in WHERE (患者ID=?).
                        ' With names A and B, strSQL becomes "([前患家名3]=?) OR ([前患家名3]=?)" for day
                        ' 3, with parameters 患者ID, A, B in that order.
                        Cmd.Parameters.AddWithValue("@患者ID", PatientIDArray(j))
                        For k As Integer = 0 To ArrayIchiban.Length - 1
                            If ArrayIchiban(k) = "" Then Exit For
                            If strSQL <> "" Then strSQL &= " OR "
                            strSQL &= "([前患家名" & No.ToString & "]=?)"
                            Cmd.Parameters.AddWithValue("@前患家名" & k.ToString, ArrayIchiban(k))
                        Next

                        ' With no distance-0 names, strSQL stays empty and no UPDATE runs; the
                        ' patient-ID parameter added anyway is removed by the Clear below.
                        If strSQL <> "" Then
                            Try
                                Cmd.CommandText = "UPDATE [E_患者シート（施術）] SET [訪問施術" & No.ToString & "]=0 WHERE (患者ID=?) AND (" & strSQL & ")"
                                Cmd.ExecuteNonQuery()
                            Catch ex As Exception
                                Err.Clear()
                            End Try
                        End If
                        Cmd.Parameters.Clear()

                        Try
                            '同一番地は削除
                            Cmd.CommandText = "UPDATE [E_患者シート（施術）] SET [訪問施術" & No.ToString & "]=0 WHERE (患者ID=?) AND ([前患家名" & No.ToString & "]='－')"
                            Cmd.Parameters.AddWithValue("@患者ID", PatientIDArray(j))
                            Cmd.ExecuteNonQuery()
                        Catch ex As Exception
                            Err.Clear()
                        End Try
                        Cmd.Parameters.Clear()
                    Next

                Next

            Case Else

                For i = 1 To 31
                    Try
                        ' For every month other than 202410, a day with 同一建物 greater than 0 gets
                        ' 訪問施術 2. Other days keep the 0 set above.
                        Cmd.CommandText = "UPDATE [E_患者シート（施術）] SET [訪問施術" & i.ToString & "]=2 WHERE [同一建物" & i.ToString & "]>0"
                        Cmd.ExecuteNonQuery()
                    Catch ex As Exception
                        Err.Clear()
                    End Try
                Next

        End Select

        ' The columns are dropped only after the Select above has read them. Each drop is in its
        ' own Try, so columns already gone on a rerun are skipped.
        For i = 1 To 31
            Try
                Cmd.CommandText = "ALTER TABLE  [E_患者シート（施術）] DROP COLUMN [同一建物" & i.ToString & "]"
                Cmd.ExecuteNonQuery()
            Catch ex As Exception
                Err.Clear()
            End Try
        Next


        Try
            ' New columns for visit rows and the distance fee table, each followed by a Null-to-0
            ' fill for rows that already existed.
            Cmd.CommandText = "ALTER TABLE [E_患者シート（往療）] ADD COLUMN [特別地域FLG]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Cmd.CommandText = "UPDATE [E_患者シート（往療）] SET 特別地域FLG=0 WHERE (特別地域FLG Is Null)"
        Cmd.ExecuteNonQuery()

        Try
            Cmd.CommandText = "ALTER TABLE [M_往療料金] ADD COLUMN [特別地域加算] money DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Cmd.CommandText = "UPDATE [M_往療料金] SET 特別地域加算=0 WHERE (特別地域加算 Is Null)"
        Cmd.ExecuteNonQuery()

        Try
            ' M_マッサージ料金 gets 通所, 訪問1–訪問4 and 変形徒手料金, which replace the single 料金 column dropped
            ' below.
            Cmd.CommandText = "ALTER TABLE [M_マッサージ料金] ADD COLUMN [通所] int DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        For i = 1 To 4
            Try
                Cmd.CommandText = "ALTER TABLE [M_マッサージ料金] ADD COLUMN [訪問" & i.ToString & "] int DEFAULT 0"
                Cmd.ExecuteNonQuery()
            Catch ex As Exception
                Err.Clear()
            End Try
        Next

        Try
            Cmd.CommandText = "ALTER TABLE [M_マッサージ料金] ADD COLUMN [変形徒手料金] int DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        ' Only months before 202406 copy their existing fee into the new columns. Later months get
        ' fixed values in the blocks at the end of this method.
        If M月度.ToString("yyyyMM") < "202406" Then

            ' 450 is used when M_変形徒手料金 has no row for 肢数=1; otherwise the first such row's 料金
            ' replaces it.
            Dim tPrice As Integer = 450
            Cmd.CommandText = "SELECT 料金 FROM [M_変形徒手料金] WHERE 肢数=1"
            Rdr = Cmd.ExecuteReader()
            If Rdr.HasRows Then
                Rdr.Read()
                tPrice = Rdr("料金")
            End If
            Rdr.Close()

            Try
                ' For a row with 料金 700, this sets 通所 and 訪問1–訪問4 to 700 and 変形徒手料金 to tPrice.
                ' WHERE 通所 Is Null limits it to rows not filled yet; the Try skips the step once
                ' 料金 no longer exists.
                Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 通所=料金,訪問1=料金,訪問2=料金,訪問3=料金,訪問4=料金,変形徒手料金=" & tPrice & " WHERE (通所 Is Null)"
                Cmd.ExecuteNonQuery()
            Catch ex As Exception
                Err.Clear()
            End Try

        End If

        Try
            ' The drop runs for every month, so months from 202406 on lose 料金 without copying it;
            ' their new columns are filled later from the fixed tables.
            Cmd.CommandText = "ALTER TABLE [M_マッサージ料金] DROP COLUMN [料金]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Try
            ' M_鍼灸料金 changes from one row per 鍼灸施術ｺｰﾄﾞ to one row per 料金FLG and 術数, with 通所,
            ' 訪問1–訪問4 and 電療料金 columns.
            Cmd.CommandText = "ALTER TABLE [M_鍼灸料金] ADD COLUMN [術数] int DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Try
            Cmd.CommandText = "ALTER TABLE [M_鍼灸料金] ADD COLUMN [通所] Money DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        For i = 1 To 4
            Try
                Cmd.CommandText = "ALTER TABLE [M_鍼灸料金] ADD COLUMN [訪問" & i.ToString & "] Money DEFAULT 0"
                Cmd.ExecuteNonQuery()
            Catch ex As Exception
                Err.Clear()
            End Try
        Next

        Try
            Cmd.CommandText = "ALTER TABLE [M_鍼灸料金] ADD COLUMN [電療料金] Money DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Try
            ' The PrimaryKey index is dropped before rows are deleted and reinserted in the new
            ' layout, with the error ignored when no such index exists.
            Cmd.CommandText = "DROP INDEX [PrimaryKey] ON [M_鍼灸料金]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        ' This applies only to months before 202406. The fees are read from the old rows keyed by
        ' 鍼灸施術ｺｰﾄﾞ before those columns are dropped below. The initial values are used when no row
        ' exists for that code and 料金FLG, or where its fee is Null.
        If M月度.ToString("yyyyMM") < "202406" Then

            ' Defaults used when code 1 or 6 has no row for a 料金FLG, or when a field is Null. The
            ' names pair as: 料金1/初回料金1 for FLG 0 with 術数 1, 料金2/初回料金3 for FLG 0 with 術数 2,
            ' 料金4/初回料金2 for FLG 1 with 術数 1, 料金5/初回料金4 for FLG 1 with 術数 2, and 料金3 and 料金6 for
            ' the electrical fee of FLG 0 and FLG 1.
            Dim 初回料金1temp As Integer = 1780
            Dim 初回料金2temp As Integer = 2970
            Dim 初回料金3temp As Integer = 1860
            Dim 初回料金4temp As Integer = 2970
            Dim 料金1temp As Integer = 1550
            Dim 料金2temp As Integer = 1610
            Dim 料金3temp As Integer = 34
            Dim 料金4temp As Integer = 2940
            Dim 料金5temp As Integer = 4070
            Dim 料金6temp As Integer = 550
            Try
                ' Code 1 supplies the 術数 1 fees from 鍼料金; code 6 supplies the 術数 2 fees from 鍼灸料金
                ' and both electrical fees from 電気料金.
                Cmd.CommandText = "SELECT * FROM [M_鍼灸料金] WHERE (鍼灸施術ｺｰﾄﾞ=1)"
                Rdr = Cmd.ExecuteReader()
                Do While Rdr.Read()
                    ' Rows with any other 料金FLG are ignored. If two rows share a flag, the later
                    ' one read wins.
                    If Rdr("料金FLG") = 0 Then
                        料金1temp = FeeOrDefault(Rdr("鍼料金"), 料金1temp)
                        初回料金1temp = FeeOrDefault(Rdr("初回料金"), 初回料金1temp)
                    End If
                    If Rdr("料金FLG") = 1 Then
                        料金4temp = FeeOrDefault(Rdr("鍼料金"), 料金4temp)
                        初回料金2temp = FeeOrDefault(Rdr("初回料金"), 初回料金2temp)
                    End If
                Loop
                Rdr.Close()

                Cmd.CommandText = "SELECT * FROM [M_鍼灸料金] WHERE (鍼灸施術ｺｰﾄﾞ=6)"
                Rdr = Cmd.ExecuteReader()
                Do While Rdr.Read()
                    If Rdr("料金FLG") = 0 Then
                        料金2temp = FeeOrDefault(Rdr("鍼灸料金"), 料金2temp)
                        初回料金3temp = FeeOrDefault(Rdr("初回料金"), 初回料金3temp)
                        料金3temp = FeeOrDefault(Rdr("電気料金"), 料金3temp)
                    End If
                    If Rdr("料金FLG") = 1 Then
                        料金5temp = FeeOrDefault(Rdr("鍼灸料金"), 料金5temp)
                        初回料金4temp = FeeOrDefault(Rdr("初回料金"), 初回料金4temp)
                        料金6temp = FeeOrDefault(Rdr("電気料金"), 料金6temp)
                    End If
                Loop
                Rdr.Close()

                ' Every old row is deleted, then four rows are inserted, one for each pair of
                ' 料金FLG 0/1 and 術数 1/2.
                Cmd.CommandText = "DELETE FROM [M_鍼灸料金]"
                Cmd.ExecuteNonQuery()

                ' Example: code 1 with 料金FLG 0 holding 初回料金 1780 and 鍼料金 1550, and code 6 holding
                ' 電気料金 34, give (0, 1, 1780, 1550, 1550, 1550, 1550, 1550, 34); the same fee fills
                ' 通所 and all four 訪問 columns.
                Cmd.CommandText = "INSERT INTO [M_鍼灸料金](料金FLG,術数,初回料金,通所,訪問1,訪問2,訪問3,訪問4,電療料金) VALUES(0,1," &
                    初回料金1temp & "," & 料金1temp & "," & 料金1temp & "," & 料金1temp & "," & 料金1temp & "," & 料金1temp & "," & 料金3temp & ")"
                Cmd.ExecuteNonQuery()

                Cmd.CommandText = "INSERT INTO [M_鍼灸料金](料金FLG,術数,初回料金,通所,訪問1,訪問2,訪問3,訪問4,電療料金) VALUES(0,2," &
                    初回料金3temp & "," & 料金2temp & "," & 料金2temp & "," & 料金2temp & "," & 料金2temp & "," & 料金2temp & "," & 料金3temp & ")"
                Cmd.ExecuteNonQuery()

                Cmd.CommandText = "INSERT INTO [M_鍼灸料金](料金FLG,術数,初回料金,通所,訪問1,訪問2,訪問3,訪問4,電療料金) VALUES(1,1," &
                    初回料金2temp & "," & 料金4temp & "," & 料金4temp & "," & 料金4temp & "," & 料金4temp & "," & 料金4temp & "," & 料金6temp & ")"
                Cmd.ExecuteNonQuery()

                Cmd.CommandText = "INSERT INTO [M_鍼灸料金](料金FLG,術数,初回料金,通所,訪問1,訪問2,訪問3,訪問4,電療料金) VALUES(1,2," &
                    初回料金4temp & "," & 料金5temp & "," & 料金5temp & "," & 料金5temp & "," & 料金5temp & "," & 料金5temp & "," & 料金6temp & ")"
                Cmd.ExecuteNonQuery()

            Catch ex As Exception
                Err.Clear()
            End Try

        End If

        Try
            ' The old key and fee columns are dropped only after the block above has read them;
            ' dropping them first would leave only the defaults to insert.
            Cmd.CommandText = "ALTER TABLE [M_鍼灸料金] DROP COLUMN [鍼灸施術ｺｰﾄﾞ]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Try
            Cmd.CommandText = "ALTER TABLE [M_鍼灸料金] DROP COLUMN [鍼料金]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Try
            Cmd.CommandText = "ALTER TABLE [M_鍼灸料金] DROP COLUMN [灸料金]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Try
            Cmd.CommandText = "ALTER TABLE [M_鍼灸料金] DROP COLUMN [鍼灸料金]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Try
            Cmd.CommandText = "ALTER TABLE [M_鍼灸料金] DROP COLUMN [電気料金]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        ' The old patient-code remap below runs only while M_鍼灸施術 still has a code 6 row. Once the
        ' table is rewritten with three codes further down, a rerun skips it.
        Cmd.CommandText = "SELECT * FROM [M_鍼灸施術] WHERE (鍼灸施術ｺｰﾄﾞ=6)"
        Rdr = Cmd.ExecuteReader()
        If Rdr.HasRows = False Then
            Rdr.Close()
        Else
            Rdr.Close()

            Try
                ' For acupuncture patients (施術種別=1) with the old code 3 or higher, each day's A
                ' value is copied to B, before the codes are renumbered below.
                Cmd.CommandText = "UPDATE [E_患者シート] AS E患者 INNER JOIN [E_患者シート（施術）] AS E施術 " &
            "ON E患者.患者ID = E施術.患者ID SET E施術.施術B1 = [施術A1], E施術.施術B2 = [施術A2], E施術.施術B3 = [施術A3], E施術.施術B4 = [施術A4], E施術.施術B5 = [施術A5], E施術.施術B6 = [施術A6], E施術.施術B7 = [施術A7], E施術.施術B8 = [施術A8], E施術.施術B9 = [施術A9], E施術.施術B10 = [施術A10], E施術.施術B11 = [施術A11], E施術.施術B12 = [施術A12], E施術.施術B13 = [施術A13], E施術.施術B14 = [施術A14], E施術.施術B15 = [施術A15], E施術.施術B16 = [施術A16], E施術.施術B17 = [施術A17], E施術.施術B18 = [施術A18], E施術.施術B19 = [施術A19], E施術.施術B20 = [施術A20], E施術.施術B21 = [施術A21], E施術.施術B22 = [施術A22], E施術.施術B23 = [施術A23], E施術.施術B24 = [施術A24], E施術.施術B25 = [施術A25], E施術.施術B26 = [施術A26], E施術.施術B27 = [施術A27], E施術.施術B28 = [施術A28], E施術.施術B29 = [施術A29], E施術.施術B30 = [施術A30], E施術.施術B31 = [施術A31] " &
            "WHERE (((E患者.施術種別)=1) AND ((E患者.鍼灸施術内容ｺｰﾄﾞ)>=3))"
                Cmd.ExecuteNonQuery()

                ' For old codes 3 and 4 the A values are then cleared, which moves those days
                ' entirely into B; for codes 5 and 6 both A and B keep the value.
                Cmd.CommandText = "UPDATE E_患者シート AS E患者 INNER JOIN E_患者シート（施術） AS E施術 " &
                "ON E患者.患者ID = E施術.患者ID SET E施術.施術A1 = 0, E施術.施術A2 = 0, E施術.施術A3 = 0, E施術.施術A4 = 0, E施術.施術A5 = 0, E施術.施術A6 = 0, E施術.施術A7 = 0, E施術.施術A8 = 0, E施術.施術A9 = 0, E施術.施術A10 = 0, E施術.施術A11 = 0, E施術.施術A12 = 0, E施術.施術A13 = 0, E施術.施術A14 = 0, E施術.施術A15 = 0, E施術.施術A16 = 0, E施術.施術A17 = 0, E施術.施術A18 = 0, E施術.施術A19 = 0, E施術.施術A20 = 0, E施術.施術A21 = 0, E施術.施術A22 = 0, E施術.施術A23 = 0, E施術.施術A24 = 0, E施術.施術A25 = 0, E施術.施術A26 = 0, E施術.施術A27 = 0, E施術.施術A28 = 0, E施術.施術A29 = 0, E施術.施術A30 = 0, E施術.施術A31 = 0 " &
                "WHERE (((E患者.施術種別)=1) AND ((E患者.鍼灸施術内容ｺｰﾄﾞ)=3 Or (E患者.鍼灸施術内容ｺｰﾄﾞ)=4))"
                Cmd.ExecuteNonQuery()

                ' The order of these renumberings matters: 2→1 runs before 3→2 and 4→2, and those
                ' run before 5 or 6→3. Otherwise a row could be renumbered twice, for example
                ' 3→2→1.
                Cmd.CommandText = "UPDATE E_患者シート SET E_患者シート.鍼灸施術内容ｺｰﾄﾞ = 1 " &
                        "WHERE (((E_患者シート.鍼灸施術内容ｺｰﾄﾞ)=2))"
                Cmd.ExecuteNonQuery()

                Cmd.CommandText = "UPDATE E_患者シート SET E_患者シート.鍼灸施術内容ｺｰﾄﾞ = 2 " &
                        "WHERE (((E_患者シート.鍼灸施術内容ｺｰﾄﾞ)=3))"
                Cmd.ExecuteNonQuery()
                Cmd.CommandText = "UPDATE E_患者シート SET E_患者シート.鍼灸施術内容ｺｰﾄﾞ = 2 " &
                        "WHERE (((E_患者シート.鍼灸施術内容ｺｰﾄﾞ)=4))"
                Cmd.ExecuteNonQuery()

                Cmd.CommandText = "UPDATE E_患者シート SET E_患者シート.鍼灸施術内容ｺｰﾄﾞ = 3 " &
                        "WHERE (((E_患者シート.鍼灸施術内容ｺｰﾄﾞ)=5)) OR (((E_患者シート.鍼灸施術内容ｺｰﾄﾞ)=6))"
                Cmd.ExecuteNonQuery()

            Catch ex As Exception
                Err.Clear()
            End Try

        End If

        '鍼灸施術内容
        Cmd.CommandText = "DELETE FROM [M_鍼灸施術]"
        ' The code table is rebuilt with exactly three entries, 1 to 3, which match the renumbered
        ' patient codes and the 術数 rows above.
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "INSERT INTO [M_鍼灸施術] VALUES(1,'鍼')"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "INSERT INTO [M_鍼灸施術] VALUES(2,'灸')"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "INSERT INTO [M_鍼灸施術] VALUES(3,'鍼・灸')"
        Cmd.ExecuteNonQuery()

        Try
            ' Each old view is dropped in its own Try so a missing view does not stop the rest;
            ' the CREATE statements below are not guarded and throw if a drop left a view in
            ' place.
            Cmd.CommandText = "DROP VIEW [Q_M料金設定（マッサージ）]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "DROP VIEW [Q_M料金設定（変形徒手）]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "DROP VIEW [Q_M料金設定（鍼灸）]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "DROP VIEW [Q_連続印刷]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "DROP VIEW [Q_連続印刷（tblレセプト患者）]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "DROP VIEW [Q_集計表]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        ' Q_連続印刷 exposes per-patient fields with a 0/1 flag for each body region, built from the
        ' diagram fields for both massage sets, plus 保険種別_料金FLG with Null read as 0.
        Cmd.CommandText = "CREATE VIEW [Q_連続印刷] AS SELECT E患者.患者ID, E患者.施術種別, E患者.[ﾏｯｻｰｼﾞ部位数], " &
            "E患者.[ﾏｯｻｰｼﾞ部位数2], E患者.温罨法等, E患者.変形徒手肢数, E患者.鍼灸施術内容ｺｰﾄﾞ, " &
            "E患者.鍼灸電療, E患者.往療種別, E患者.[まる福種別], E患者.[（まる福）自己負担], " &
            "E患者.[（まる福）自己負担額], IIf([料金FLG] Is Null,0,[料金FLG]) AS 保険種別_料金FLG, " &
            "E患者.負担割合, E傷病.初療年月日, E患者.施術所距離, E患者.施術所特別地域FLG, E患者.保険種別ｺｰﾄﾞ, E保険証.保険者番号, E患者.初検料FLG, " &
            "E傷病.施術報告書交付FLG, E傷病.交付日（日）, " &
            "IIf((([前体幹]=1) Or ([後首]=1) Or ([後体幹]=1) Or ([後腰]=1)),1,0) AS [@躰幹], " &
            "IIf((([前右腕]=1) Or ([後右肩]=1) Or ([後右腕]=1)),1,0) AS [@右上肢], " &
            "IIf((([前左腕]=1) Or ([後左肩]=1) Or ([後左腕]=1)),1,0) AS [@左上肢], " &
            "IIf((([前右足]=1) Or ([後右足]=1)),1,0) AS [@右下肢], " &
            "IIf((([前左足]=1) Or ([後左足]=1)),1,0) AS [@左下肢], " &
            "IIf((([前体幹2]=1) Or ([後首2]=1) Or ([後体幹2]=1) Or ([後腰2]=1)),1,0) AS [@躰幹2], " &
            "IIf((([前右腕2]=1) Or ([後右肩2]=1) Or ([後右腕2]=1)),1,0) AS [@右上肢2], " &
            "IIf((([前左腕2]=1) Or ([後左肩2]=1) Or ([後左腕2]=1)),1,0) AS [@左上肢2], " &
            "IIf((([前右足2]=1) Or ([後右足2]=1)),1,0) AS [@右下肢2], " &
            "IIf((([前左足2]=1) Or ([後左足2]=1)),1,0) AS [@左下肢2], " &
            "E人体図.変形徒手（右上肢）, E人体図.変形徒手（左上肢）, E人体図.変形徒手（右下肢）, E人体図.変形徒手（左下肢） " &
            "FROM (((E_患者シート AS E患者 LEFT JOIN M_保険種別 AS M保険種別 " &
            "ON E患者.保険種別ｺｰﾄﾞ = M保険種別.保険種別ｺｰﾄﾞ) LEFT JOIN E_患者シート（傷病） AS E傷病 ON E患者.患者ID = E傷病.患者ID) " &
            "LEFT JOIN E_患者シート（保険証） AS E保険証 ON E患者.患者ID = E保険証.患者ID) " &
            "LEFT JOIN E_患者シート（人体図） AS E人体図 ON E患者.患者ID = E人体図.患者ID"
        Cmd.ExecuteNonQuery()

        ' Missing print settings read as -1 for 施術者番号 and 委任代理人, while the M_保険種別 receipt flags
        ' read Null as 0, so consumers can tell "no print-setting row" apart from a value of 0.
        Cmd.CommandText = "CREATE VIEW [Q_連続印刷（tblレセプト患者）] AS " &
            "SELECT E患者.*, M_年号.年号名 AS 生年月日（年号名）, M保険種別.保険種別名, M_まる福.略称 AS まる福略称名, " &
            "IIf(IsNull([申請者FLG]),0,[申請者FLG]) AS まる福申請者FLG, M保険種別.[ﾚｾﾌﾟﾄ保種略称], " &
            "IIf(IsNull([法定FLG]),0,[法定FLG]) AS [@法定FLG], " &
            "IIf(IsNull([ﾚｾﾌﾟﾄ施術者番号]),0,[ﾚｾﾌﾟﾄ施術者番号]) AS [@ﾚｾﾌﾟﾄ施術者番号], " &
            "IIf(IsNull([ﾚｾﾌﾟﾄ支払機関]),0,[ﾚｾﾌﾟﾄ支払機関]) AS [@ﾚｾﾌﾟﾄ支払機関], " &
            "IIf(IsNull([ﾚｾﾌﾟﾄ委任代理人]),0,[ﾚｾﾌﾟﾄ委任代理人]) AS [@ﾚｾﾌﾟﾄ委任代理人], " &
            "IIf(IsNull([M印刷設定].[施術者番号]),-1,[M印刷設定].[施術者番号]) AS [@施術者番号], " &
            "IIf(IsNull([M印刷設定].[委任代理人]),-1,[M印刷設定].[委任代理人]) AS [@委任代理人] " &
            "FROM ((((E_患者シート AS E患者 INNER JOIN [E_患者シート（保険証）] AS E保険証 ON E患者.患者ID = E保険証.患者ID) " &
            "LEFT JOIN M_保険種別 AS M保険種別 ON E患者.保険種別ｺｰﾄﾞ = M保険種別.保険種別ｺｰﾄﾞ) " &
            "LEFT JOIN M_印刷設定 AS M印刷設定 ON E保険証.保険者番号 = M印刷設定.保険者番号) " &
            "LEFT JOIN M_まる福 ON E患者.[まる福種別] = M_まる福.種別ｺｰﾄﾞ) " &
            "LEFT JOIN M_年号 ON E患者.生年月日（年号） = M_年号.年号ｺｰﾄﾞ"
        Cmd.ExecuteNonQuery()

        ' Q_集計表 left-joins the insurance, injury, welfare, insurance-card, billing-target and
        ' print-setting tables onto each patient, with Null flags turned into 0.
        Cmd.CommandText = "CREATE VIEW [Q_集計表] AS  SELECT E患者.集計月度, E患者.患者ID, " &
            "E患者.患者名, E患者.[ﾌﾘｶﾞﾅ], E患者.施術種別, E患者.続柄, E患者.世帯主でない本人, " &
            "E患者.保険種別ｺｰﾄﾞ, M保険種別.保険種別名, M保険種別.法定FLG, IIf(IsNull(料金FLG),0,料金FLG) AS 保険種別_料金FLG, " &
            "IIf(IsNull(料金端数処理),0,料金端数処理) AS 保険種別_料金端数処理, " &
            "M保険請求先番号.請求先番号, M保険請求先番号.請求先名, IIf(IsNull(申請集計表),0,申請集計表) AS 申請集計表FLG, " &
            "IIf(IsNull([総括票]),0,[総括票]) AS 総括票FLG, E患者.負担割合, E患者.[まる福種別], E患者.[（まる福）福祉番号], " &
            "E患者.[（まる福）受給者番号], E患者.[（まる福）自己負担], E患者.[（まる福）自己負担額], E患者.[ﾏｯｻｰｼﾞ部位数], " &
            "E患者.[ﾏｯｻｰｼﾞ部位数2], E患者.温罨法等, E患者.変形徒手肢数, E患者.鍼灸施術内容ｺｰﾄﾞ, E患者.鍼灸電療, E患者.往療種別, " &
            "E傷病.初療年月日, E患者.施術所距離, E患者.施術所特別地域FLG, E患者.[ﾚｾﾌﾟﾄ患家名], E患者.転帰, E患者.返戻FLG, E患者.初検料FLG, " &
            "E患者.[レセプト回数], E患者.機関ID, " &
            "E傷病.交付日（日）, E傷病.施術報告書交付FLG, E保険証.保険者番号, E保険証.保険者名, E保険証.被保険者証記号, E保険証.被保険者証番号, " &
            "E保険証.被保険者名 " &
            "FROM (((((E_患者シート AS E患者 LEFT JOIN M_保険種別 AS M保険種別 ON E患者.保険種別ｺｰﾄﾞ = M保険種別.保険種別ｺｰﾄﾞ) " &
            "LEFT JOIN E_患者シート（傷病） AS E傷病 ON E患者.患者ID = E傷病.患者ID) " &
            "LEFT JOIN M_まる福 AS Mまる福 ON E患者.[まる福種別] = Mまる福.種別ｺｰﾄﾞ) " &
            "LEFT JOIN E_患者シート（保険証） AS E保険証 ON E患者.患者ID = E保険証.患者ID) " &
            "LEFT JOIN M_保険請求先番号 AS M保険請求先番号 ON E保険証.保険者番号 = M保険請求先番号.保険者番号) " &
            "LEFT JOIN M_印刷設定 AS M印刷設定 ON E保険証.保険者番号 = M印刷設定.保険者番号"
        Cmd.ExecuteNonQuery()

        ' Months 202406 to 202409 get fixed fees in which every 訪問 column equals 通所. Each table's
        ' rows for a flag are deleted, reinserted with only their key columns, then filled in.
        If M月度.ToString("yyyyMM") = "202406" OrElse
            M月度.ToString("yyyyMM") = "202407" OrElse
            M月度.ToString("yyyyMM") = "202408" OrElse
            M月度.ToString("yyyyMM") = "202409" Then

            Cmd.CommandText = "DELETE * FROM [M_マッサージ料金] WHERE (料金FLG=0)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(0,1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(0,2)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(0,3)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(0,4)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(0,5)"
            Cmd.ExecuteNonQuery()

            ' 通所 for 料金FLG 0 is 450 times 部位数: 1 gives 450, 3 gives 1350 and 5 gives 2250.
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=450,  訪問1=450,  訪問2=450,  訪問3=450,  訪問4=450,  変形徒手料金=470, 温罨料金=180, 温電料金=300 WHERE (料金FLG=0) AND (部位数=1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=900,  訪問1=900,  訪問2=900,  訪問3=900,  訪問4=900,  変形徒手料金=470, 温罨料金=180, 温電料金=300 WHERE (料金FLG=0) AND (部位数=2)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=1350, 訪問1=1350, 訪問2=1350, 訪問3=1350, 訪問4=1350, 変形徒手料金=470, 温罨料金=180, 温電料金=300 WHERE (料金FLG=0) AND (部位数=3)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=1800, 訪問1=1800, 訪問2=1800, 訪問3=1800, 訪問4=1800, 変形徒手料金=470, 温罨料金=180, 温電料金=300 WHERE (料金FLG=0) AND (部位数=4)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=2250, 訪問1=2250, 訪問2=2250, 訪問3=2250, 訪問4=2250, 変形徒手料金=470, 温罨料金=180, 温電料金=300 WHERE (料金FLG=0) AND (部位数=5)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "DELETE * FROM [M_鍼灸料金] WHERE (料金FLG=0)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "INSERT INTO [M_鍼灸料金](料金FLG,術数) VALUES(0,1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "INSERT INTO [M_鍼灸料金](料金FLG,術数) VALUES(0,2)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1950, 通所=1610, 訪問1=1610, 訪問2=1610, 訪問3=1610, 訪問4=1610, 電療料金=100  WHERE (料金FLG=0) AND (術数=1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2230, 通所=1770, 訪問1=1770, 訪問2=1770, 訪問3=1770, 訪問4=1770, 電療料金=100  WHERE (料金FLG=0) AND (術数=2)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "DELETE * FROM [M_往療料金] WHERE (料金FLG=0)"
            Cmd.ExecuteNonQuery()

            ' Two distance bands are stored, 0.1 to 4.0 and 4.1 to 16.0, each with its own 往療料金.
            Cmd.CommandText = "INSERT INTO [M_往療料金](料金FLG,料金ID,開始距離,終了距離) VALUES(0,1,0.1,4.0)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "INSERT INTO [M_往療料金](料金FLG,料金ID,開始距離,終了距離) VALUES(0,2,4.1,16.0)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2300,特別地域加算=0 WHERE (料金FLG=0) AND (料金ID=1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550,特別地域加算=0 WHERE (料金FLG=0) AND (料金ID=2)"
            Cmd.ExecuteNonQuery()

            '-----------------------------------------------------------------------------------------

            Cmd.CommandText = "DELETE * FROM [M_マッサージ料金] WHERE (料金FLG=1)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(1,1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(1,2)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(1,3)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(1,4)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(1,5)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=2980, 通所=2940, 訪問1=2940, 訪問2=2940, 訪問3=2940, 訪問4=2940, 変形徒手料金=470, 温罨料金=550, 温電料金=550 WHERE (料金FLG=1) AND (部位数=1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=2980, 通所=2940, 訪問1=2940, 訪問2=2940, 訪問3=2940, 訪問4=2940, 変形徒手料金=470, 温罨料金=550, 温電料金=550 WHERE (料金FLG=1) AND (部位数=2)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=2980, 通所=2940, 訪問1=2940, 訪問2=2940, 訪問3=2940, 訪問4=2940, 変形徒手料金=470, 温罨料金=550, 温電料金=550 WHERE (料金FLG=1) AND (部位数=3)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=2980, 通所=2940, 訪問1=2940, 訪問2=2940, 訪問3=2940, 訪問4=2940, 変形徒手料金=470, 温罨料金=550, 温電料金=550 WHERE (料金FLG=1) AND (部位数=4)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=2980, 通所=2940, 訪問1=2940, 訪問2=2940, 訪問3=2940, 訪問4=2940, 変形徒手料金=470, 温罨料金=550, 温電料金=550 WHERE (料金FLG=1) AND (部位数=5)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "DELETE * FROM [M_鍼灸料金] WHERE (料金FLG=1)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "INSERT INTO [M_鍼灸料金](料金FLG,術数) VALUES(1,1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "INSERT INTO [M_鍼灸料金](料金FLG,術数) VALUES(1,2)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2980, 通所=2940, 訪問1=2940, 訪問2=2940, 訪問3=2940, 訪問4=2940, 電療料金=550  WHERE (料金FLG=1) AND (術数=1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2980, 通所=4070, 訪問1=4070, 訪問2=4070, 訪問3=4070, 訪問4=4070, 電療料金=550  WHERE (料金FLG=1) AND (術数=2)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "DELETE * FROM [M_往療料金] WHERE (料金FLG=1)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "INSERT INTO [M_往療料金](料金FLG,料金ID,開始距離,終了距離,往療料金,特別地域加算) VALUES(1,1,0.1,4.0,2760,0)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "INSERT INTO [M_往療料金](料金FLG,料金ID,開始距離,終了距離,往療料金,特別地域加算) VALUES(1,2,4.1,16.0,2760,0)"
            Cmd.ExecuteNonQuery()

            ' M_管理 gets the report fee 480 and a base distance of 4 for these months.
            Cmd.CommandText = "UPDATE [M_管理] SET 施術報告書交付料=480"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "UPDATE [M_管理] SET 往療基準距離=4"
            Cmd.ExecuteNonQuery()

        End If

        ' From 202410 on, the 訪問 columns differ from 通所 by a fixed amount per column. For 料金FLG 0
        ' the surcharges are 2300, 1150, 460 and 150 for 訪問1 to 訪問4, so 部位数 2 gives 900 + 2300 =
        ' 3200 for 訪問1.
        If M月度.ToString("yyyyMM") >= "202410" Then

            Cmd.CommandText = "DELETE * FROM [M_マッサージ料金] WHERE (料金FLG=0)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(0,1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(0,2)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(0,3)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(0,4)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(0,5)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=450,  訪問1=2750, 訪問2=1600, 訪問3=910,  訪問4=600,  変形徒手料金=470, 温罨料金=180, 温電料金=300 WHERE (料金FLG=0) AND (部位数=1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=900,  訪問1=3200, 訪問2=2050, 訪問3=1360, 訪問4=1050, 変形徒手料金=470, 温罨料金=180, 温電料金=300 WHERE (料金FLG=0) AND (部位数=2)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=1350, 訪問1=3650, 訪問2=2500, 訪問3=1810, 訪問4=1500, 変形徒手料金=470, 温罨料金=180, 温電料金=300 WHERE (料金FLG=0) AND (部位数=3)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=1800, 訪問1=4100, 訪問2=2950, 訪問3=2260, 訪問4=1950, 変形徒手料金=470, 温罨料金=180, 温電料金=300 WHERE (料金FLG=0) AND (部位数=4)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=2250, 訪問1=4550, 訪問2=3400, 訪問3=2710, 訪問4=2400, 変形徒手料金=470, 温罨料金=180, 温電料金=300 WHERE (料金FLG=0) AND (部位数=5)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "DELETE * FROM [M_鍼灸料金] WHERE (料金FLG=0)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "INSERT INTO [M_鍼灸料金](料金FLG,術数) VALUES(0,1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "INSERT INTO [M_鍼灸料金](料金FLG,術数) VALUES(0,2)"
            Cmd.ExecuteNonQuery()

            ' Acupuncture for 料金FLG 0 follows the same surcharges: 術数 1 has 通所 1610, and 訪問1 is
            ' 1610 + 2300 = 3910.
            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1950, 通所=1610, 訪問1=3910, 訪問2=2760, 訪問3=2070, 訪問4=1760, 電療料金=100 WHERE (料金FLG=0) AND (術数=1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2230, 通所=1770, 訪問1=4070, 訪問2=2920, 訪問3=2230, 訪問4=1920, 電療料金=100 WHERE (料金FLG=0) AND (術数=2)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "DELETE * FROM [M_往療料金] WHERE (料金FLG=0)"
            Cmd.ExecuteNonQuery()

            ' From 202410 both 料金FLG 0 bands charge 2300 plus a 特別地域加算 of 250.
            Cmd.CommandText = "INSERT INTO [M_往療料金](料金FLG,料金ID,開始距離,終了距離,往療料金,特別地域加算) VALUES(0,1,0.1,4.0,2300,250)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "INSERT INTO [M_往療料金](料金FLG,料金ID,開始距離,終了距離,往療料金,特別地域加算) VALUES(0,2,4.1,16.0,2300,250)"
            Cmd.ExecuteNonQuery()

            '-----------------------------------------------------------------------------------------

            Cmd.CommandText = "DELETE * FROM [M_マッサージ料金] WHERE (料金FLG=1)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(1,1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(1,2)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(1,3)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(1,4)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "INSERT INTO [M_マッサージ料金](料金FLG,部位数) VALUES(1,5)"
            Cmd.ExecuteNonQuery()

            ' For 料金FLG 1 the surcharges over 通所 3000 are 2760, 1380, 550 and 180, giving 5760,
            ' 4380, 3550 and 3180; every 部位数 row gets the same values.
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=3000, 訪問1=5760, 訪問2=4380, 訪問3=3550, 訪問4=3180, 変形徒手料金=470, 温罨料金=205, 温電料金=553 WHERE (料金FLG=1) AND (部位数=1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=3000, 訪問1=5760, 訪問2=4380, 訪問3=3550, 訪問4=3180, 変形徒手料金=470, 温罨料金=205, 温電料金=553 WHERE (料金FLG=1) AND (部位数=2)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=3000, 訪問1=5760, 訪問2=4380, 訪問3=3550, 訪問4=3180, 変形徒手料金=470, 温罨料金=205, 温電料金=553 WHERE (料金FLG=1) AND (部位数=3)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=3000, 訪問1=5760, 訪問2=4380, 訪問3=3550, 訪問4=3180, 変形徒手料金=470, 温罨料金=205, 温電料金=553 WHERE (料金FLG=1) AND (部位数=4)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=0, 通所=3000, 訪問1=5760, 訪問2=4380, 訪問3=3550, 訪問4=3180, 変形徒手料金=470, 温罨料金=205, 温電料金=553 WHERE (料金FLG=1) AND (部位数=5)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "DELETE * FROM [M_鍼灸料金] WHERE (料金FLG=1)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "INSERT INTO [M_鍼灸料金](料金FLG,術数) VALUES(1,1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "INSERT INTO [M_鍼灸料金](料金FLG,術数) VALUES(1,2)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=3150, 通所=3000, 訪問1=5760, 訪問2=4380, 訪問3=3550, 訪問4=3180, 電療料金=553  WHERE (料金FLG=1) AND (術数=1)"
            Cmd.ExecuteNonQuery()
            ' 術数 2 uses the same surcharges over its 通所 of 4230: 4230 + 2760 = 6990 for 訪問1.
            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=3350, 通所=4230, 訪問1=6990, 訪問2=5610, 訪問3=4780, 訪問4=4410, 電療料金=553  WHERE (料金FLG=1) AND (術数=2)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "DELETE * FROM [M_往療料金] WHERE (料金FLG=1)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "INSERT INTO [M_往療料金](料金FLG,料金ID,開始距離,終了距離,往療料金,特別地域加算) VALUES(1,1,0.1,4.0,2760,300)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "INSERT INTO [M_往療料金](料金FLG,料金ID,開始距離,終了距離,往療料金,特別地域加算) VALUES(1,2,4.1,16.0,2760,300)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "UPDATE [M_管理] SET 施術報告書交付料=480"
            Cmd.ExecuteNonQuery()

            ' The base distance becomes 16 from 202410, matching the upper end of the second band.
            Cmd.CommandText = "UPDATE [M_管理] SET 往療基準距離=16"
            Cmd.ExecuteNonQuery()

        End If


    End Sub

    '------------------------------------------------------------------------------
    '　バージョン番号　20220601
    '------------------------------------------------------------------------------
    Private Sub Ver220601()

        ' Ver220601 adds the 申請者名印字FLG column with Null filled as 0. For months from 202206 it
        ' updates one insurer's address and the 料金FLG 0 fees in the old column layout that
        ' Ver241001 later converts.
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート] ADD COLUMN 申請者名印字FLG  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Cmd.CommandText = "UPDATE [E_患者シート] SET 申請者名印字FLG=0 WHERE (申請者名印字FLG Is Null)"
        Cmd.ExecuteNonQuery()

        ' The address is changed both in the insurer master and in every patient's insurance-card
        ' copy for 保険者番号 '210013', so the two stay consistent.
        If M月度.ToString("yyyyMM") >= "202206" Then

            Cmd.CommandText = "UPDATE [M_保険者番号] SET 所在地='岐阜市司町40-1' WHERE 保険者番号='210013'"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "UPDATE [E_患者シート（保険証）] SET 保険者所在地='岐阜市司町40-1' WHERE 保険者番号='210013'"
            Cmd.ExecuteNonQuery()

        End If


        'マッサージ
        If M月度.ToString("yyyyMM") >= "202206" Then

            ' Fees are written to 料金 and the code-based M_鍼灸料金 columns, which still exist here
            ' because this step runs before Ver241001. 料金 is 350 times 部位数: 1 gives 350 and 5
            ' gives 1750.
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 料金=350,  温罨料金=125, 温電料金=160 WHERE (料金FLG=0) AND (部位数=1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 料金=700,  温罨料金=125, 温電料金=160 WHERE (料金FLG=0) AND (部位数=2)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 料金=1050, 温罨料金=125, 温電料金=160 WHERE (料金FLG=0) AND (部位数=3)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 料金=1400, 温罨料金=125, 温電料金=160 WHERE (料金FLG=0) AND (部位数=4)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 料金=1750, 温罨料金=125, 温電料金=160 WHERE (料金FLG=0) AND (部位数=5)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 料金=450  WHERE (料金FLG=0) AND (肢数=1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 料金=900  WHERE (料金FLG=0) AND (肢数=2)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 料金=1350 WHERE (料金FLG=0) AND (肢数=3)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 料金=1800 WHERE (料金FLG=0) AND (肢数=4)"
            Cmd.ExecuteNonQuery()

            ' Codes 2, 4 and 6 carry 電気料金 34 and codes 1, 3 and 5 carry 0. Ver241001 later reads
            ' code 1 and code 6 from this layout.
            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1780, 鍼料金=1550,   電気料金=0  WHERE (料金FLG=0) AND (鍼灸施術ｺｰﾄﾞ=1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1780, 鍼料金=1550,   電気料金=34 WHERE (料金FLG=0) AND (鍼灸施術ｺｰﾄﾞ=2)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1780, 灸料金=1550,   電気料金=0  WHERE (料金FLG=0) AND (鍼灸施術ｺｰﾄﾞ=3)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1780, 灸料金=1550,   電気料金=34 WHERE (料金FLG=0) AND (鍼灸施術ｺｰﾄﾞ=4)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1860, 鍼灸料金=1610, 電気料金=0  WHERE (料金FLG=0) AND (鍼灸施術ｺｰﾄﾞ=5)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1860, 鍼灸料金=1610, 電気料金=34 WHERE (料金FLG=0) AND (鍼灸施術ｺｰﾄﾞ=6)"
            Cmd.ExecuteNonQuery()

            ' 料金ID 1 and 2 get 2300; 料金ID 3 to 8 get 2550.
            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2300 WHERE (料金FLG=0) AND (料金ID=1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2300 WHERE (料金FLG=0) AND (料金ID=2)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550 WHERE (料金FLG=0) AND (料金ID=3)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550 WHERE (料金FLG=0) AND (料金ID=4)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550 WHERE (料金FLG=0) AND (料金ID=5)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550 WHERE (料金FLG=0) AND (料金ID=6)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550 WHERE (料金FLG=0) AND (料金ID=7)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550 WHERE (料金FLG=0) AND (料金ID=8)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "UPDATE [M_管理] SET 施術報告書交付料=480"
            Cmd.ExecuteNonQuery()

        End If

    End Sub

    '------------------------------------------------------------------------------
    '　バージョン番号　20210701
    '------------------------------------------------------------------------------
    Private Sub Ver210701()

        ' Ver210701 drops 同料金FLG from M_往療料金 and rebuilds three views that count treatment days.
        Try
            Cmd.CommandText = "ALTER TABLE [M_往療料金] DROP COLUMN [同料金FLG]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Try
            ' The three views are dropped, each ignoring a missing view, before being recreated
            ' below.
            Cmd.CommandText = "DROP VIEW [Q_状態記入書・頻回確認（施術）]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "DROP VIEW [Q_状態記入書・頻回確認（16回以上）]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "DROP VIEW [Q_連続印刷（状態記入書）]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        '状態記入書・頻回確認（施術）の更新
        Cmd.CommandText = "CREATE VIEW [Q_状態記入書・頻回確認（施術）] AS " &
                "SELECT E_患者シート（施術）.患者ID, IIf([施術A1]+[施術B1]>=1,1,0) AS A1, IIf([施術A2]+[施術B2]>=1,1,0) AS A2, IIf([施術A3]+[施術B3]>=1,1,0) AS A3, IIf([施術A4]+[施術B4]>=1,1,0) AS A4, IIf([施術A5]+[施術B5]>=1,1,0) AS A5, IIf([施術A6]+[施術B6]>=1,1,0) AS A6, IIf([施術A7]+[施術B7]>=1,1,0) AS A7, IIf([施術A8]+[施術B8]>=1,1,0) AS A8, IIf([施術A9]+[施術B9]>=1,1,0) AS A9, IIf([施術A10]+[施術B10]>=1,1,0) AS A10, IIf([施術A11]+[施術B11]>=1,1,0) AS A11, IIf([施術A12]+[施術B12]>=1,1,0) AS A12, IIf([施術A13]+[施術B13]>=1,1,0) AS A13, IIf([施術A14]+[施術B14]>=1,1,0) AS A14, IIf([施術A15]+[施術B15]>=1,1,0) AS A15, IIf([施術A16]+[施術B16]>=1,1,0) AS A16, IIf([施術A17]+[施術B17]>=1,1,0) AS A17, IIf([施術A18]+[施術B18]>=1,1,0) AS A18, IIf([施術A19]+[施術B19]>=1,1,0) AS A19, IIf([施術A20]+[施術B20]>=1,1,0) AS A20, IIf([施術A21]+[施術B21]>=1,1,0) AS A21, IIf([施術A22]+[施術B22]>=1,1,0) AS A22, IIf([施術A23]+[施術B23]>=1,1,0) AS A23, IIf([施術A24]+[施術B24]>=1,1,0) AS A24, IIf([施術A25]+[施術B25]>=1,1,0) AS A25, IIf([施術A26]+[施術B26]>=1,1,0) AS A26, IIf([施術A27]+[施術B27]>=1,1,0) AS A27, IIf([施術A28]+[施術B28]>=1,1,0) AS A28, IIf([施術A29]+[施術B29]>=1,1,0) AS A29, IIf([施術A30]+[施術B30]>=1,1,0) AS A30, IIf([施術A31]+[施術B31]>=1,1,0) AS A31 " &
                "FROM E_患者シート（施術）"
        Cmd.ExecuteNonQuery()

        ' A day counts when 施術A plus 施術B is at least 1, so the 31 flags sum to the number of
        ' treated days. Only patients with 16 or more such days appear. This view reads the view
        ' created just above, so that one must exist first.
        Cmd.CommandText = "CREATE VIEW [Q_状態記入書・頻回確認（16回以上）] AS " &
            "SELECT E患者シート.患者ID, E患者シート.患者名, [生年月日（年）]+IIf(IsNull([M年号生].[開始西暦]),0,[M年号生].[開始西暦]) & '/' & [生年月日（月）] & '/' & [生年月日（日）] AS [@生年月日], E患者シート.機関ID, [A1]+[A2]+[A3]+[A4]+[A5]+[A6]+[A7]+[A8]+[A9]+[A10]+[A11]+[A12]+[A13]+[A14]+[A15]+[A16]+[A17]+[A18]+[A19]+[A20]+[A21]+[A22]+[A23]+[A24]+[A25]+[A26]+[A27]+[A28]+[A29]+[A30]+[A31] AS 施術 " &
            "FROM (E_患者シート AS E患者シート LEFT JOIN M_年号 AS M年号生 ON E患者シート.生年月日（年号） = M年号生.年号ｺｰﾄﾞ) " &
            "INNER JOIN Q_状態記入書・頻回確認（施術） ON E患者シート.患者ID = Q_状態記入書・頻回確認（施術）.患者ID " &
            "WHERE ((([A1]+[A2]+[A3]+[A4]+[A5]+[A6]+[A7]+[A8]+[A9]+[A10]+[A11]+[A12]+[A13]+[A14]+[A15]+[A16]+[A17]+[A18]+[A19]+[A20]+[A21]+[A22]+[A23]+[A24]+[A25]+[A26]+[A27]+[A28]+[A29]+[A30]+[A31])>=16))"
        Cmd.ExecuteNonQuery()

        ' Builds the birth date as text: the year field plus the era's 開始西暦, then month and day.
        ' With a year of 5 and 開始西暦 2018 this gives "2023/m/d"; an era with no match adds 0.
        Cmd.CommandText = "CREATE VIEW [Q_連続印刷（状態記入書）] AS " &
            "SELECT E傷病.患者ID, E患者.患者名, [生年月日（年）]+IIf(IsNull([M年号生].[開始西暦]),0,[M年号生].[開始西暦]) & '/' & [生年月日（月）] & '/' & [生年月日（日）] AS [@生年月日], E患者.連続発行FLG, E傷病.初療年月日, E傷病.初療年月日（日） AS 初療日, E傷病.評価日（年号）, E傷病.評価日（年）, E傷病.評価日（月）, E傷病.評価日（日）, E傷病.症状（筋麻痺）, E傷病.症状（関節拘縮）, E傷病.症状（その他）, E傷病.基本動作（寝返り）, E傷病.基本動作（起き上がり）, E傷病.基本動作（座位）, E傷病.基本動作（立ち上がり）, E傷病.基本動作（立位）, E傷病.痛みの強さ, E傷病.前月の評価, E傷病.改善の変化, E傷病.必要な理由, IIf([施術A1]+[施術B1]>=1,1,0) AS A1, IIf([施術A2]+[施術B2]>=1,1,0) AS A2, IIf([施術A3]+[施術B3]>=1,1,0) AS A3, IIf([施術A4]+[施術B4]>=1,1,0) AS A4, IIf([施術A5]+[施術B5]>=1,1,0) AS A5, IIf([施術A6]+[施術B6]>=1,1,0) AS A6, IIf([施術A7]+[施術B7]>=1,1,0) AS A7, IIf([施術A8]+[施術B8]>=1,1,0) AS A8, IIf([施術A9]+[施術B9]>=1,1,0) AS A9, IIf([施術A10]+[施術B10]>=1,1,0) AS A10, IIf([施術A11]+[施術B11]>=1,1,0) AS A11, IIf([施術A12]+[施術B12]>=1,1,0) AS A12, IIf([施術A13]+[施術B13]>=1,1,0) AS A13, IIf([施術A14]+[施術B14]>=1,1,0) AS A14, IIf([施術A15]+[施術B15]>=1,1,0) AS A15, IIf([施術A16]+[施術B16]>=1,1,0) AS A16, IIf([施術A17]+[施術B17]>=1,1,0) AS A17, IIf([施術A18]+[施術B18]>=1,1,0) AS A18, IIf([施術A19]+[施術B19]>=1,1,0) AS A19, IIf([施術A20]+[施術B20]>=1,1,0) AS A20, IIf([施術A21]+[施術B21]>=1,1,0) AS A21, IIf([施術A22]+[施術B22]>=1,1,0) AS A22, IIf([施術A23]+[施術B23]>=1,1,0) AS A23, IIf([施術A24]+[施術B24]>=1,1,0) AS A24, IIf([施術A25]+[施術B25]>=1,1,0) AS A25, IIf([施術A26]+[施術B26]>=1,1,0) AS A26, IIf([施術A27]+[施術B27]>=1,1,0) AS A27, IIf([施術A28]+[施術B28]>=1,1,0) AS A28, IIf([施術A29]+[施術B29]>=1,1,0) AS A29, IIf([施術A30]+[施術B30]>=1,1,0) AS A30, IIf([施術A31]+[施術B31]>=1,1,0) AS A31 " &
            "FROM (M_管理 AS M管理 INNER JOIN ((E_患者シート AS E患者 INNER JOIN E_患者シート（傷病） AS E傷病 ON E患者.患者ID = E傷病.患者ID) LEFT JOIN E_患者シート（施術） AS E施術 ON E患者.患者ID = E施術.患者ID) ON M管理.機関ID = E患者.機関ID) LEFT JOIN M_年号 AS M年号生 ON E患者.生年月日（年号） = M年号生.年号ｺｰﾄﾞ"
        Cmd.ExecuteNonQuery()

    End Sub
    '------------------------------------------------------------------------------
    '　バージョン番号　20210501
    '------------------------------------------------------------------------------
    Private Sub Ver210501()
        'M_印刷設定 委任申請者フィールドをクリア
        Cmd.CommandText = "UPDATE [M_印刷設定] SET 委任申請者=0"
        ' Every M_印刷設定 row gets 委任申請者 0, with no WHERE clause.
        Cmd.ExecuteNonQuery()

    End Sub
    '------------------------------------------------------------------------------
    '　バージョン番号　20210301
    '------------------------------------------------------------------------------
    Private Sub Ver210301()

        ' Ver210301 adds four per-limb flags for 変形徒手 with Null filled as 0, sets them from each
        ' patient's limb count, and then rebuilds one view and the 料金FLG 1 fees.
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（人体図）] ADD COLUMN [変形徒手（右上肢）]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（人体図）] ADD COLUMN [変形徒手（左上肢）]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（人体図）] ADD COLUMN [変形徒手（右下肢）]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（人体図）] ADD COLUMN [変形徒手（左下肢）]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Cmd.CommandText = "UPDATE [E_患者シート（人体図）] SET [変形徒手（右上肢）]=0 WHERE ([変形徒手（右上肢）] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（人体図）] SET [変形徒手（左上肢）]=0 WHERE ([変形徒手（左上肢）] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（人体図）] SET [変形徒手（右下肢）]=0 WHERE ([変形徒手（右下肢）] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（人体図）] SET [変形徒手（左下肢）]=0 WHERE ([変形徒手（左下肢）] Is Null)"
        Cmd.ExecuteNonQuery()

        ' The reader runs on uCmd so Cmd can execute an UPDATE for each patient while the reader
        ' is still open.
        uCmd.CommandText = "SELECT 患者ID,変形徒手肢数 FROM [E_患者シート] WHERE (変形徒手肢数>0)"
        Rdr = uCmd.ExecuteReader()
        Do While Rdr.Read()
            Dim sizeset As String = ""
            Dim size As Object = Rdr("変形徒手肢数")
            ' The count fills limbs in a fixed order: right arm, left arm, right leg, left leg. A
            ' count of 3 sets the first three flags.
            If size = 1 Then
                sizeset = "[変形徒手（右上肢）]=1"
            ElseIf size = 2 Then
                sizeset = "[変形徒手（右上肢）]=1,[変形徒手（左上肢）]=1"
            ElseIf size = 3 Then
                sizeset = "[変形徒手（右上肢）]=1,[変形徒手（左上肢）]=1,[変形徒手（右下肢）]=1"
            ElseIf size = 4 Then
                sizeset = "[変形徒手（右上肢）]=1,[変形徒手（左上肢）]=1,[変形徒手（右下肢）]=1,[変形徒手（左下肢）]=1"
            End If
            ' The update applies only when all four flags are still 0, so flags already set, and
            ' reruns, are left as they are.
            Cmd.CommandText = "UPDATE [E_患者シート（人体図）] SET " & sizeset & " WHERE (患者ID=?) " &
                "   AND ([変形徒手（右上肢）]=0 AND [変形徒手（左上肢）]=0 AND [変形徒手（右下肢）]=0 AND [変形徒手（左下肢）]=0)"
            Cmd.Parameters.AddWithValue("@患者ID", Rdr("患者ID"))
            Cmd.ExecuteNonQuery()
            Cmd.Parameters.Clear()
        Loop
        Rdr.Close()

        Try
            Cmd.CommandText = "DROP VIEW [Q_要加療期間確認]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        ' 要加療日S, 要加療日E and 前回交付日 are formatted only when the assembled text is a valid date;
        ' otherwise they are ''.
        Cmd.CommandText = "CREATE VIEW [Q_要加療期間確認] AS " &
            "SELECT E傷病.患者ID, E患者.患者名, E患者.[ﾌﾘｶﾞﾅ], E患者.機関ID, [生年月日（年）]+IIf(IsNull([M年号生].[開始西暦]),0,[M年号生].[開始西暦]) & '/' & [生年月日（月）] & '/' & [生年月日（日）] AS 生年月日, E傷病.初療年月日, E傷病.加療期間許可FLG, E傷病.同意医師名, IIf(IsDate([@同意自]),Format([@同意自],'yyyy/mm/dd'),'') AS 要加療日S, IIf(IsDate([@同意至]),Format([@同意至],'yyyy/mm/dd'),'') AS 要加療日E, IIf(IsDate([@前回交付]),Format([@前回交付],'yyyy/mm/dd'),'') AS 前回交付日, [同意要加療期間_自（年）]+IIf(IsNull([M年号自].[開始西暦]),0,[M年号自].[開始西暦]) & '/' & [同意要加療期間_自（月）] & '/' & [同意要加療期間_自（日）] AS [@同意自], [同意要加療期間_至（年）]+IIf(IsNull([M年号至].[開始西暦]),0,[M年号至].[開始西暦]) & '/' & [同意要加療期間_至（月）] & '/' & [同意要加療期間_至（日）] AS [@同意至], IIf(IIf(IsNull([M年号前].[開始西暦]),0,[M年号自].[開始西暦])=0,'',[前回交付日（年）]+IIf(IsNull([M年号前].[開始西暦]),0,[M年号前].[開始西暦]) & '/' & [前回交付日（月）] & '/01') AS [@前回交付] " &
            "FROM (((M_年号 AS M年号至 RIGHT JOIN (E_患者シート（傷病） AS E傷病 INNER JOIN E_患者シート AS E患者 ON E傷病.患者ID = E患者.患者ID) ON M年号至.年号名 = E傷病.[同意要加療期間_至（年号）]) LEFT JOIN M_年号 AS M年号自 ON E傷病.[同意要加療期間_自（年号）] = M年号自.年号名) LEFT JOIN M_年号 AS M年号前 ON E傷病.前回交付日（年号） = M年号前.年号名) LEFT JOIN M_年号 AS M年号生 ON E患者.生年月日（年号） = M年号生.年号ｺｰﾄﾞ"
        Cmd.ExecuteNonQuery()

        ' From 202102, the 料金FLG 1 fees are set in the old layout. Every 部位数 gets the same massage
        ' fee, 2940, with 初回料金 2970.
        If M月度.ToString("yyyyMM") >= "202102" Then

            'マッサージ
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=2970, 料金=2940, 温罨料金=130, 温電料金=550 WHERE (料金FLG=1) AND (部位数=1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=2970, 料金=2940, 温罨料金=130, 温電料金=550 WHERE (料金FLG=1) AND (部位数=2)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=2970, 料金=2940, 温罨料金=130, 温電料金=550 WHERE (料金FLG=1) AND (部位数=3)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=2970, 料金=2940, 温罨料金=130, 温電料金=550 WHERE (料金FLG=1) AND (部位数=4)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 初回料金=2970, 料金=2940, 温罨料金=130, 温電料金=550 WHERE (料金FLG=1) AND (部位数=5)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 初回料金=0, 料金=450  WHERE (料金FLG=1) AND (肢数=1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 初回料金=0, 料金=900  WHERE (料金FLG=1) AND (肢数=2)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 初回料金=0, 料金=1350 WHERE (料金FLG=1) AND (肢数=3)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 初回料金=0, 料金=1800 WHERE (料金FLG=1) AND (肢数=4)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2970, 鍼料金=2940   WHERE (料金FLG=1) AND (鍼灸施術ｺｰﾄﾞ=1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2970, 鍼料金=2940   WHERE (料金FLG=1) AND (鍼灸施術ｺｰﾄﾞ=2)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2970, 灸料金=2940   WHERE (料金FLG=1) AND (鍼灸施術ｺｰﾄﾞ=3)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2970, 灸料金=2940   WHERE (料金FLG=1) AND (鍼灸施術ｺｰﾄﾞ=4)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2970, 鍼灸料金=4070 WHERE (料金FLG=1) AND (鍼灸施術ｺｰﾄﾞ=5)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=2970, 鍼灸料金=4070 WHERE (料金FLG=1) AND (鍼灸施術ｺｰﾄﾞ=6)"
            Cmd.ExecuteNonQuery()

            ' 料金ID 1 and 2 get 2760; 料金ID 3 to 8 get 3060.
            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2760 WHERE (料金FLG=1) AND (料金ID=1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2760 WHERE (料金FLG=1) AND (料金ID=2)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=3060 WHERE (料金FLG=1) AND (料金ID=3)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=3060 WHERE (料金FLG=1) AND (料金ID=4)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=3060 WHERE (料金FLG=1) AND (料金ID=5)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=3060 WHERE (料金FLG=1) AND (料金ID=6)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=3060 WHERE (料金FLG=1) AND (料金ID=7)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=3060 WHERE (料金FLG=1) AND (料金ID=8)"
            Cmd.ExecuteNonQuery()

        End If


    End Sub

    '------------------------------------------------------------------------------
    '　バージョン番号　20201201
    '------------------------------------------------------------------------------
    Private Sub Ver201201()

        '施術報告書（平均）追加
        Try
            ' Ver201201 adds 施術報告書（平均）, rebuilds three report views, and for months from 202012
            ' sets the 料金FLG 0 fees and a report fee of 460.
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [施術報告書（平均）] Varchar(2)"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [施術報告書（平均）]='' WHERE ([施術報告書（平均）] Is Null)"
        Cmd.ExecuteNonQuery()

        Try
            ' Each drop ignores a missing view so the CREATE statements below start from a clean
            ' state.
            Cmd.CommandText = "DROP VIEW [Q_要加療期間確認（施術日数）]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "DROP VIEW [Q_要加療期間確認（施術）]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "DROP VIEW [Q_連続印刷（tbl施術報告書）]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Cmd.CommandText = "CREATE VIEW [Q_要加療期間確認（施術）] AS " &
                "SELECT E_患者シート（施術）.患者ID, IIf([施術A1]+[施術B1]>=1,1,0) AS A1, IIf([施術A2]+[施術B2]>=1,1,0) AS A2, IIf([施術A3]+[施術B3]>=1,1,0) AS A3, IIf([施術A4]+[施術B4]>=1,1,0) AS A4, IIf([施術A5]+[施術B5]>=1,1,0) AS A5, IIf([施術A6]+[施術B6]>=1,1,0) AS A6, IIf([施術A7]+[施術B7]>=1,1,0) AS A7, IIf([施術A8]+[施術B8]>=1,1,0) AS A8, IIf([施術A9]+[施術B9]>=1,1,0) AS A9, IIf([施術A10]+[施術B10]>=1,1,0) AS A10, IIf([施術A11]+[施術B11]>=1,1,0) AS A11, IIf([施術A12]+[施術B12]>=1,1,0) AS A12, IIf([施術A13]+[施術B13]>=1,1,0) AS A13, IIf([施術A14]+[施術B14]>=1,1,0) AS A14, IIf([施術A15]+[施術B15]>=1,1,0) AS A15, IIf([施術A16]+[施術B16]>=1,1,0) AS A16, IIf([施術A17]+[施術B17]>=1,1,0) AS A17, IIf([施術A18]+[施術B18]>=1,1,0) AS A18, IIf([施術A19]+[施術B19]>=1,1,0) AS A19, IIf([施術A20]+[施術B20]>=1,1,0) AS A20, IIf([施術A21]+[施術B21]>=1,1,0) AS A21, IIf([施術A22]+[施術B22]>=1,1,0) AS A22, IIf([施術A23]+[施術B23]>=1,1,0) AS A23, IIf([施術A24]+[施術B24]>=1,1,0) AS A24, IIf([施術A25]+[施術B25]>=1,1,0) AS A25, IIf([施術A26]+[施術B26]>=1,1,0) AS A26, IIf([施術A27]+[施術B27]>=1,1,0) AS A27, IIf([施術A28]+[施術B28]>=1,1,0) AS A28, IIf([施術A29]+[施術B29]>=1,1,0) AS A29, IIf([施術A30]+[施術B30]>=1,1,0) AS A30, IIf([施術A31]+[施術B31]>=1,1,0) AS A31 " &
                "FROM E_患者シート（施術）"
        Cmd.ExecuteNonQuery()

        ' Unlike the later 16-day view, any patient with at least one treated day appears here.
        Cmd.CommandText = "CREATE VIEW [Q_要加療期間確認（施術日数）] AS " &
            "SELECT E患者シート.患者ID, E患者シート.患者名, [生年月日（年）]+IIf(IsNull([M年号生].[開始西暦]),0,[M年号生].[開始西暦]) & '/' & [生年月日（月）] & '/' & [生年月日（日）] AS [@生年月日], E患者シート.機関ID, [A1]+[A2]+[A3]+[A4]+[A5]+[A6]+[A7]+[A8]+[A9]+[A10]+[A11]+[A12]+[A13]+[A14]+[A15]+[A16]+[A17]+[A18]+[A19]+[A20]+[A21]+[A22]+[A23]+[A24]+[A25]+[A26]+[A27]+[A28]+[A29]+[A30]+[A31] AS 施術 " &
            "FROM (E_患者シート AS E患者シート LEFT JOIN M_年号 AS M年号生 ON E患者シート.生年月日（年号） = M年号生.年号ｺｰﾄﾞ) " &
            "INNER JOIN Q_要加療期間確認（施術） ON E患者シート.患者ID = Q_要加療期間確認（施術）.患者ID " &
            "WHERE ((([A1]+[A2]+[A3]+[A4]+[A5]+[A6]+[A7]+[A8]+[A9]+[A10]+[A11]+[A12]+[A13]+[A14]+[A15]+[A16]+[A17]+[A18]+[A19]+[A20]+[A21]+[A22]+[A23]+[A24]+[A25]+[A26]+[A27]+[A28]+[A29]+[A30]+[A31])>0))"
        Cmd.ExecuteNonQuery()

        ' Only patients whose report flag 施術報告書交付FLG is 1 and whose 機関ID matches M_管理 are listed.
        Cmd.CommandText = "CREATE VIEW [Q_連続印刷（tbl施術報告書）] AS SELECT E患者.患者ID, E患者.患者名, E患者.[ﾌﾘｶﾞﾅ], E患者.生年月日（年号）, E患者.生年月日（年）, E患者.生年月日（月）, E患者.生年月日（日）, E保険証.住所, E傷病.同意医師名, E傷病.同意病院名, E傷病.施術報告書交付FLG, E傷病.交付日（年号）, E傷病.交付日（年）, E傷病.交付日（月）, E傷病.交付日（日）, E傷病.施術報告書（傷病名）, E傷病.施術報告書（頻度）, E傷病.施術報告書（内容）, E傷病.施術報告書（平均）, E傷病.施術報告書（経過）, E傷病.施術報告書（特記）, E患者.連続発行FLG " &
            "FROM ((E_患者シート AS E患者 LEFT JOIN E_患者シート（傷病） AS E傷病 ON E患者.患者ID = E傷病.患者ID) LEFT JOIN E_患者シート（保険証） AS E保険証 ON E患者.患者ID = E保険証.患者ID) INNER JOIN M_管理 AS M管理 ON E患者.機関ID = M管理.機関ID " &
            "WHERE (((E傷病.施術報告書交付FLG)=1))"
        Cmd.ExecuteNonQuery()


        ' Massage fees are 350 times 部位数. The 初回料金 for code 5 and 6 is 1850, against 1770 for
        ' codes 1 to 4.
        If M月度.ToString("yyyyMM") >= "202012" Then

            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 料金=350,  温罨料金=110, 温電料金=150 WHERE (料金FLG=0) AND (部位数=1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 料金=700,  温罨料金=110, 温電料金=150 WHERE (料金FLG=0) AND (部位数=2)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 料金=1050, 温罨料金=110, 温電料金=150 WHERE (料金FLG=0) AND (部位数=3)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 料金=1400, 温罨料金=110, 温電料金=150 WHERE (料金FLG=0) AND (部位数=4)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_マッサージ料金] SET 料金=1750, 温罨料金=110, 温電料金=150 WHERE (料金FLG=0) AND (部位数=5)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 料金=450  WHERE (料金FLG=0) AND (肢数=1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 料金=900 WHERE (料金FLG=0) AND (肢数=2)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 料金=1350 WHERE (料金FLG=0) AND (肢数=3)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_変形徒手料金] SET 料金=1800 WHERE (料金FLG=0) AND (肢数=4)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1770, 鍼料金=1550   WHERE (料金FLG=0) AND (鍼灸施術ｺｰﾄﾞ=1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1770, 鍼料金=1550   WHERE (料金FLG=0) AND (鍼灸施術ｺｰﾄﾞ=2)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1770, 灸料金=1550   WHERE (料金FLG=0) AND (鍼灸施術ｺｰﾄﾞ=3)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1770, 灸料金=1550   WHERE (料金FLG=0) AND (鍼灸施術ｺｰﾄﾞ=4)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1850, 鍼灸料金=1610 WHERE (料金FLG=0) AND (鍼灸施術ｺｰﾄﾞ=5)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_鍼灸料金] SET 初回料金=1850, 鍼灸料金=1610 WHERE (料金FLG=0) AND (鍼灸施術ｺｰﾄﾞ=6)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2300 WHERE (料金FLG=0) AND (料金ID=1)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2300 WHERE (料金FLG=0) AND (料金ID=2)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550 WHERE (料金FLG=0) AND (料金ID=3)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550 WHERE (料金FLG=0) AND (料金ID=4)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550 WHERE (料金FLG=0) AND (料金ID=5)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550 WHERE (料金FLG=0) AND (料金ID=6)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550 WHERE (料金FLG=0) AND (料金ID=7)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_往療料金] SET 往療料金=2550 WHERE (料金FLG=0) AND (料金ID=8)"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "UPDATE [M_管理] SET 施術報告書交付料=460"
            Cmd.ExecuteNonQuery()

        End If

    End Sub

    '------------------------------------------------------------------------------
    '　バージョン番号　20200801
    '------------------------------------------------------------------------------
    Private Sub Ver200801()

        '現在FLG追加
        Try
            ' Ver200801 adds the report and assessment columns with empty or zero fills and moves
            ' 状態記入書 into 必要な理由. It sets 現在FLG on M_年号 by month, adds a 保険種別 row, and drops retired
            ' columns and views.
            Cmd.CommandText = "ALTER TABLE [M_年号] ADD COLUMN [現在FLG]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        '施術報告書追加
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [施術報告書（傷病名）] Varchar(126)"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [施術報告書（頻度）] Varchar(126)"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [評価日（年号）] Varchar(4)"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [評価日（年）]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [評価日（月）]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [評価日（日）]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [症状（筋麻痺）]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [症状（関節拘縮）]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [症状（その他）] Varchar(22)"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [基本動作（寝返り）]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [基本動作（起き上がり）]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [基本動作（座位）]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [基本動作（立ち上がり）]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [基本動作（立位）]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [痛みの強さ]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [前月の評価]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [改善の変化]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [必要な理由] Text"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [高診依頼日（年号）] Varchar(4)"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [高診依頼日（年）]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [高診依頼日（月）]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [高診依頼日（日）]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [高診依頼（症状）] Text"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [再同意依頼日（年号）] Varchar(4)"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [再同意依頼日（年）]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [再同意依頼日（月）]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [再同意依頼日（日）]  smallint DEFAULT 0"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ADD COLUMN [再同意依頼（補足）] Varchar(250)"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Try
            ' ALTER COLUMN resizes 傷病名（その他） to Varchar(30); an error, such as the column not
            ' existing, is cleared.
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] ALTER COLUMN [傷病名（その他）] Varchar(30)"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try


        ' Numeric columns that rows may hold as Null are filled with 0; the text columns further
        ' down get ''.
        Cmd.CommandText = "UPDATE [M_年号] SET [現在FLG]=0 WHERE ([現在FLG] Is Null)"
        Cmd.ExecuteNonQuery()

        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [評価日（年）]=0 WHERE ([評価日（年）] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [評価日（月）]=0 WHERE ([評価日（月）] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [評価日（日）]=0 WHERE ([評価日（日）] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [症状（筋麻痺）]=0 WHERE ([症状（筋麻痺）] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [症状（関節拘縮）]=0 WHERE ([症状（関節拘縮）] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [基本動作（寝返り）]=0 WHERE ([基本動作（寝返り）] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [基本動作（起き上がり）]=0 WHERE ([基本動作（起き上がり）] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [基本動作（座位）]=0 WHERE ([基本動作（座位）] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [基本動作（立ち上がり）]=0 WHERE ([基本動作（立ち上がり）] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [基本動作（立位）]=0 WHERE ([基本動作（立位）] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [痛みの強さ]=0 WHERE ([痛みの強さ] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [前月の評価]=0 WHERE ([前月の評価] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [改善の変化]=0 WHERE ([改善の変化] Is Null)"
        Cmd.ExecuteNonQuery()

        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [高診依頼日（年）]=0 WHERE ([高診依頼日（年）] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [高診依頼日（月）]=0 WHERE ([高診依頼日（月）] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [高診依頼日（日）]=0 WHERE ([高診依頼日（日）] Is Null)"
        Cmd.ExecuteNonQuery()

        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [再同意依頼日（年）]=0 WHERE ([再同意依頼日（年）] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [再同意依頼日（月）]=0 WHERE ([再同意依頼日（月）] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [再同意依頼日（日）]=0 WHERE ([再同意依頼日（日）] Is Null)"
        Cmd.ExecuteNonQuery()

        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [施術報告書（傷病名）]='' WHERE ([施術報告書（傷病名）] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [施術報告書（頻度）]='' WHERE ([施術報告書（頻度）] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [評価日（年号）]='' WHERE ([評価日（年号）] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [症状（その他）]='' WHERE ([症状（その他）] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [必要な理由]='' WHERE ([必要な理由] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [高診依頼日（年号）]='' WHERE ([高診依頼日（年号）] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [高診依頼（症状）]='' WHERE ([高診依頼（症状）] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [再同意依頼日（年号）]='' WHERE ([再同意依頼日（年号）] Is Null)"
        Cmd.ExecuteNonQuery()
        Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [再同意依頼（補足）]='' WHERE ([再同意依頼（補足）] Is Null)"
        Cmd.ExecuteNonQuery()

        Try
            ' The text is copied before 状態記入書 is dropped further down. Once the column is gone,
            ' this UPDATE fails and the Try skips it.
            Cmd.CommandText = "UPDATE [E_患者シート（傷病）] SET [必要な理由]=[状態記入書]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        ' From 202001, era code 5 alone is current; from 201810, codes 4 and 5 are both current;
        ' earlier months mark only code 4. Rows already at 1 are not reset in the last two cases.
        If M月度.ToString("yyyyMM") >= "202001" Then
            Cmd.CommandText = "UPDATE [M_年号] SET [現在FLG]=0 WHERE ([年号ｺｰﾄﾞ]=4)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_年号] SET [現在FLG]=1 WHERE ([年号ｺｰﾄﾞ]=5)"
            Cmd.ExecuteNonQuery()
        ElseIf M月度.ToString("yyyyMM") >= "201810" Then
            Cmd.CommandText = "UPDATE [M_年号] SET [現在FLG]=1 WHERE ([年号ｺｰﾄﾞ]=4)"
            Cmd.ExecuteNonQuery()
            Cmd.CommandText = "UPDATE [M_年号] SET [現在FLG]=1 WHERE ([年号ｺｰﾄﾞ]=5)"
            Cmd.ExecuteNonQuery()
        Else
            Cmd.CommandText = "UPDATE [M_年号] SET [現在FLG]=1 WHERE ([年号ｺｰﾄﾞ]=4)"
            Cmd.ExecuteNonQuery()
        End If

        Try
            ' The 保険種別 row with code 10 is inserted with every column given in table order. Any
            ' error from the insert is cleared.
            Cmd.CommandText = "INSERT INTO [M_保険種別] VALUES(10,'保険なし',0,1,'保険なし',0,2,0,9,'×','×','×','',0,0)"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try


        Try
            ' Each retired column is dropped in its own Try, so a column that does not exist does
            ' not stop the drops after it.
            Cmd.CommandText = "ALTER TABLE [M_年号] DROP COLUMN [集計FLG]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] DROP COLUMN [状態記入書]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] DROP COLUMN [再同意医師名]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] DROP COLUMN [再同意医師ｶﾅ]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] DROP COLUMN [再同意病院名]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] DROP COLUMN [再同意所在地]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] DROP COLUMN [再同意年月日（年号）]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] DROP COLUMN [再同意年月日（年）]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] DROP COLUMN [再同意年月日（月）]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] DROP COLUMN [再同意年月日（日）]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] DROP COLUMN [再同意要加療期間_自（年号）]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] DROP COLUMN [再同意要加療期間_自（年）]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] DROP COLUMN [再同意要加療期間_自（月）]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] DROP COLUMN [再同意要加療期間_自（日）]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] DROP COLUMN [再同意要加療期間_至（年号）]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] DROP COLUMN [再同意要加療期間_至（年）]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] DROP COLUMN [再同意要加療期間_至（月）]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] DROP COLUMN [再同意要加療期間_至（日）]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] DROP COLUMN [再同意確認FLG]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] DROP COLUMN [再同意口頭同意FLG]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] DROP COLUMN [再同意口頭同意その他]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] DROP COLUMN [あああ]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "ALTER TABLE [E_患者シート（傷病）] DROP COLUMN [あああ]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        Try
            ' The three views are dropped and then recreated below; the drops ignore missing
            ' views.
            Cmd.CommandText = "DROP VIEW [Q_連続印刷（個別印刷）]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "DROP VIEW [Q_Z月次更新（状態記入書）]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try
        Try
            Cmd.CommandText = "DROP VIEW [Q_M医師（同意患者）]"
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Err.Clear()
        End Try

        ' Missing receipt settings read as '×' for the two receipt-front fields, 0 for ﾚｾﾌﾟﾄ委任代理人
        ' and -1 for 委任代理人. Only patients with an insurance card, an injury row and a matching
        ' 機関ID are listed.
        Cmd.CommandText = "CREATE VIEW [Q_連続印刷（個別印刷）] AS " &
            "SELECT E患者.患者ID, E患者.患者名, E患者.[ﾌﾘｶﾞﾅ], E患者.施術種別, E患者.保険種別ｺｰﾄﾞ, " &
            "M保険種別.保険種別名, E保険証.保険者番号, E患者.[まる福種別], Mまる福.種別名 AS まる福種別名, " &
            "E患者.往療種別, IIf(IsNull([ﾚｾﾌﾟﾄ表面]),'×',[ﾚｾﾌﾟﾄ表面]) AS [@ﾚｾﾌﾟﾄ表面], " &
            "IIf(IsNull([ﾚｾﾌﾟﾄ表面（県外）]),'×',[ﾚｾﾌﾟﾄ表面（県外）]) AS [@ﾚｾﾌﾟﾄ表面（県外）], " &
            "IIf(IsNull([ﾚｾﾌﾟﾄ委任代理人]),0,[ﾚｾﾌﾟﾄ委任代理人]) AS [@ﾚｾﾌﾟﾄ委任代理人], " &
            "IIf(IsNull([委任代理人]),-1,[委任代理人]) AS [@委任代理人], E傷病.施術報告書交付FLG, " &
            "E保険証.郵便番号, E保険証.住所, " &
            "E保険証.患者郵便番号, E保険証.患者住所 " &
            "FROM ((((M_管理 AS M管理 INNER JOIN (E_患者シート AS E患者 " &
            "LEFT JOIN M_保険種別 AS M保険種別 " &
            "ON E患者.[保険種別ｺｰﾄﾞ] = M保険種別.[保険種別ｺｰﾄﾞ]) " &
            "ON M管理.機関ID = E患者.機関ID) INNER JOIN E_患者シート（保険証） AS E保険証 " &
            "ON E患者.患者ID = E保険証.患者ID) LEFT JOIN M_まる福 AS Mまる福 ON " &
            "E患者.[まる福種別] = Mまる福.種別ｺｰﾄﾞ) INNER JOIN E_患者シート（傷病） AS E傷病 ON " &
            "E患者.患者ID = E傷病.患者ID) LEFT JOIN M_印刷設定 AS M印刷設定 ON " &
            "E保険証.保険者番号 = M印刷設定.保険者番号"
        Cmd.ExecuteNonQuery()

        ' Gives each patient 31 day flags, each 1 when 施術A plus 施術B is at least 1, together with
        ' the first-treatment date, for patients whose 機関ID matches M_管理.
        Cmd.CommandText = "CREATE VIEW [Q_Z月次更新（状態記入書）] AS " &
            "SELECT E傷病.患者ID, " &
            "E傷病.初療年月日, E傷病.初療年月日（日） AS 初療日, " &
            "IIf([施術A1]+[施術B1]>=1,1,0) AS A1, IIf([施術A2]+[施術B2]>=1,1,0) AS A2, " &
            "IIf([施術A3]+[施術B3]>=1,1,0) AS A3, IIf([施術A4]+[施術B4]>=1,1,0) AS A4, " &
            "IIf([施術A5]+[施術B5]>=1,1,0) AS A5, IIf([施術A6]+[施術B6]>=1,1,0) AS A6, " &
            "IIf([施術A7]+[施術B7]>=1,1,0) AS A7, IIf([施術A8]+[施術B8]>=1,1,0) AS A8, " &
            "IIf([施術A9]+[施術B9]>=1,1,0) AS A9, IIf([施術A10]+[施術B10]>=1,1,0) AS A10, " &
            "IIf([施術A11]+[施術B11]>=1,1,0) AS A11, IIf([施術A12]+[施術B12]>=1,1,0) AS A12, " &
            "IIf([施術A13]+[施術B13]>=1,1,0) AS A13, IIf([施術A14]+[施術B14]>=1,1,0) AS A14, " &
            "IIf([施術A15]+[施術B15]>=1,1,0) AS A15, IIf([施術A16]+[施術B16]>=1,1,0) AS A16, " &
            "IIf([施術A17]+[施術B17]>=1,1,0) AS A17, IIf([施術A18]+[施術B18]>=1,1,0) AS A18, " &
            "IIf([施術A19]+[施術B19]>=1,1,0) AS A19, IIf([施術A20]+[施術B20]>=1,1,0) AS A20, " &
            "IIf([施術A21]+[施術B21]>=1,1,0) AS A21, IIf([施術A22]+[施術B22]>=1,1,0) AS A22, " &
            "IIf([施術A23]+[施術B23]>=1,1,0) AS A23, IIf([施術A24]+[施術B24]>=1,1,0) AS A24, " &
            "IIf([施術A25]+[施術B25]>=1,1,0) AS A25, IIf([施術A26]+[施術B26]>=1,1,0) AS A26, " &
            "IIf([施術A27]+[施術B27]>=1,1,0) AS A27, IIf([施術A28]+[施術B28]>=1,1,0) AS A28, " &
            "IIf([施術A29]+[施術B29]>=1,1,0) AS A29, IIf([施術A30]+[施術B30]>=1,1,0) AS A30, " &
            "IIf([施術A31]+[施術B31]>=1,1,0) AS A31 " &
            "FROM ((E_患者シート AS E患者 INNER JOIN E_患者シート（傷病） AS E傷病 ON " &
            "E患者.患者ID = E傷病.患者ID) LEFT JOIN E_患者シート（施術） AS E施術 ON " &
            "E患者.患者ID = E施術.患者ID) INNER JOIN M_管理 AS M管理 ON E患者.機関ID = M管理.機関ID"
        Cmd.ExecuteNonQuery()

        ' 施術 shows 'マ' for 施術種別 0, '鍼' for 1 and '－' for any other value, next to the consent
        ' doctor and consent period fields.
        Cmd.CommandText = "CREATE VIEW [Q_M医師（同意患者）] AS " &
                "SELECT E患者.機関ID, E患者.患者ID, E患者.患者名, E患者.[ﾌﾘｶﾞﾅ], E_患者シート（傷病）.傷病名, E_患者シート（傷病）.傷病名（その他）, " &
                "IIf([施術種別]=0,'マ',IIf([施術種別]=1,'鍼','－')) AS 施術, " &
                "M保険種別.保険種別名, E_患者シート（傷病）.同意医師名, " &
                "E_患者シート（傷病）.同意病院名, E_患者シート（傷病）.同意年月日（年）, " &
                "E_患者シート（傷病）.同意年月日（月）, E_患者シート（傷病）.同意年月日（日）, " &
                "E_患者シート（傷病）.同意要加療期間_至（年）, E_患者シート（傷病）.同意要加療期間_至（月）, " &
                "E_患者シート（傷病）.同意要加療期間_至（日） " &
                "FROM (E_患者シート AS E患者 LEFT JOIN M_保険種別 AS M保険種別 " &
                "ON E患者.[保険種別ｺｰﾄﾞ] = M保険種別.[保険種別ｺｰﾄﾞ]) " &
                "LEFT JOIN E_患者シート（傷病） ON E患者.患者ID = E_患者シート（傷病）.患者ID"
        Cmd.ExecuteNonQuery()

    End Sub

End Class
