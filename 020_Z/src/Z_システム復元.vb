''' <summary>
''' Restores the application's Data, Reports and Exe folders from a backup folder on a chosen drive.
''' On load it scans every drive. It moves any old-named backup folders at a drive root into the
''' fixed backup location, then lists only drives that hold that location in the combo box. The
''' restore button reads the drive letter back from the first character of the selected item and
''' confirms using the backup's last write time. It then deletes the three current folders' contents
''' and copies the backup's Data, Reports and Exe subfolders over them. DATA_Path, Report_Path,
''' Exe_Path and GetAppPath are not declared in this class, and the form ends the application on
''' load if GetAppPath returns -1.
''' </summary>
Public Class Z_システム復元


#Region "簡素化コントロール（めんどう対応）"
#End Region

#Region "フォームロードクローズ、キー／ボタン操作"

    'フォームロード
    Private Sub システム復元_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The form is shown and painted before the drive scan, so the user sees it and the status
        ' text while the slow work runs.
        Me.Show()
        System.Windows.Forms.Application.DoEvents()

        'ドライブ情報
        If GetAppPath() = -1 Then
            MessageBox.Show("セットアップパスが取得できません", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' End stops the whole application, not just this form, when the setup path cannot be
            ' obtained.
            Me.Close()
            End
        End If

        'ステータス表示
        Me.ToolStripStatusLabel.Text = "ドライブ情報取得中...しばらくお待ち下さい"
        System.Windows.Forms.Application.DoEvents()

        'ドライブコンボボックス生成
        Dim BK_Path As String
        Dim Drv As System.IO.DriveInfo() = System.IO.DriveInfo.GetDrives()
        Dim Drvinfo As System.IO.DriveInfo
        Dim ドライブ情報 As String
        Dim ローカルID As String

        For Each Drvinfo In Drv
            ドライブ情報 = ""
            ' Drives with no root directory keep an empty label and so are never added to the list
            ' below.
            Select Case Drvinfo.DriveType
                Case IO.DriveType.CDRom
                    ドライブ情報 = "CD-ROM,DVD-ROM"
                Case IO.DriveType.Fixed
                    ドライブ情報 = "ローカルディスク" & IIf(String.IsNullOrEmpty(Drvinfo.VolumeLabel), "", "(" & Drvinfo.VolumeLabel & ")")
                Case IO.DriveType.Network
                    ドライブ情報 = "ネットワークドライブ"
                Case IO.DriveType.NoRootDirectory
                Case IO.DriveType.Ram
                    ドライブ情報 = "RAMディスク"
                Case IO.DriveType.Removable
                    ドライブ情報 = "リムーバブルディスク"
                Case IO.DriveType.Unknown
                    ドライブ情報 = "不明"
            End Select

            ローカルID = Mid(Drvinfo.Name, 1, 1) & ":\"

            ' For drive C this gives C:\Symphony BackUp\Symphony.BK, and the BK1 and BK2 folders
            ' map to the same path with 1 or 2 appended.
            BK_Path = Mid(Drvinfo.Name, 1, 1) & ":\Symphony BackUp\Symphony.BK"

            ' Old-named folders at the drive root are moved into the new location, overwriting
            ' what is there, so a drive holding only an old-named backup still passes the check
            ' below.
            If IO.Directory.Exists(ローカルID & "鍼フォニー.net.BK") Then
                My.Computer.FileSystem.MoveDirectory(ローカルID & "鍼フォニー.net.BK", BK_Path, True)
            End If

            If IO.Directory.Exists(ローカルID & "鍼フォニー.net.BK1") Then
                My.Computer.FileSystem.MoveDirectory(ローカルID & "鍼フォニー.net.BK1", BK_Path & "1", True)
            End If

            If IO.Directory.Exists(ローカルID & "鍼フォニー.net.BK2") Then
                My.Computer.FileSystem.MoveDirectory(ローカルID & "鍼フォニー.net.BK2", BK_Path & "2", True)
            End If
            If IO.Directory.Exists(Mid(Drvinfo.Name, 1, 1) & ":\Symphony BackUp\Symphony.BK") AndAlso Not String.IsNullOrEmpty(ドライブ情報) Then

                ' The item text starts with the drive letter and a full-width colon, and
                ' Btn_復元_Click relies on that first character; for example, D：リムーバブルディスク yields D.
                Me.Cmb_ドライブ.Items.Add(Mid(Drvinfo.Name, 1, 1) & "：" & ドライブ情報)
            End If
        Next

        'フォーカスセット
        If Me.Cmb_ドライブ.Items.Count = 1 Then
            ' With exactly one candidate it is preselected; with none or several the user must
            ' choose, which the restore button checks.
            Me.Cmb_ドライブ.SelectedIndex = 0
        End If

        'ステータス表示
        Me.ToolStripStatusLabel.Text = ""

    End Sub

    'キー入力イベント
    Private Sub システム復元_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                e.Handled = True
                ' Enter moves focus to the next tab-stop control, wrapping at the end, instead of
                ' being passed on.
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

            Case Keys.Escape
                ' Escape first returns focus to the drive list and only closes the form when
                ' pressed there.
                If Me.ActiveControl Is Cmb_ドライブ Then
                    Me.Close()
                Else
                    Me.Cmb_ドライブ.Focus()
                End If

        End Select
    End Sub

    'フォームクロース
    Private Sub システム復元_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

    'ボタン押下
    '------------------------------------------------------------------
    '画面（ツールメニュー）..終了ボタン押下時
    '------------------------------------------------------------------
    Private Sub Btn_ESC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ESC.Click
        'フォームクローズ
        Me.Close()
    End Sub

#End Region

#Region "ドライブ対策"

    Private Sub Btn_復元_Click(sender As Object, e As EventArgs) Handles Btn_復元.Click

        If Me.Cmb_ドライブ.SelectedIndex = -1 Then
            MessageBox.Show("バックアップ元を確認して下さい", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.Cmb_ドライブ.Focus()
            Exit Sub
        End If

        ' The backup folder's last write time is shown in the confirmation so the user can tell
        ' which backup will be restored.
        Dim バックアップ日 As Date = IO.Directory.GetLastWriteTime(Mid(Me.Cmb_ドライブ.SelectedItem, 1, 1) & ":\Symphony BackUp\Symphony.BK")

        If MessageBox.Show("システム復元を開始しますが、よろしいですか？" & Chr(13) & Chr(10) & _
                           "   　 【 バックアップ日　" & バックアップ日.ToString("M月d日 H:mm") & " 】" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & _
                           "※※ パソコン内の入力データは全て消去されます※※", "システム復元", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            Me.Cmb_ドライブ.Focus()
            Exit Sub
        End If

        Try

            'Dataフォルダ削除　格納されているデータも全て削除
            ToolStripStatusLabel.Text = "システム復元 実行中...Dataフォルダ削除中"

            System.Windows.Forms.Application.DoEvents()

            If IO.Directory.Exists(DATA_Path) Then

                ' A trailing backslash is stripped, so C:\App\Data\ becomes C:\App\Data; the
                ' assignment changes DATA_Path itself, so the later copy also uses the trimmed
                ' value.
                If DATA_Path.Substring(DATA_Path.Length - 1, 1) = "\" Then
                    DATA_Path = DATA_Path.Substring(0, DATA_Path.Length - 1)
                End If

                ' Data is sent to the recycle bin, and with DoNothing a user cancel does not
                ' throw.
                My.Computer.FileSystem.DeleteDirectory(DATA_Path, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.SendToRecycleBin, FileIO.UICancelOption.DoNothing)
            End If


            'Reportsフォルダ削除  格納されているデータも全て削除
            ToolStripStatusLabel.Text = "システム復元 実行中...Reportsフォルダ削除中"

            System.Windows.Forms.Application.DoEvents()

            If IO.Directory.Exists(Report_Path) Then
                Dim fi As New System.IO.DirectoryInfo(Report_Path)
                ' Read-only attributes are cleared first because Directory.Delete fails on
                ' read-only entries.
                RemoveReadonlyAttribute(fi)
                IO.Directory.Delete(Report_Path, True)
            End If


            'Exeフォルダ内のファイル削除
            ToolStripStatusLabel.Text = "システム復元 実行中...Exeフォルダ削除中"

            System.Windows.Forms.Application.DoEvents()

            If IO.Directory.Exists(Exe_Path) Then
                Dim fi As New System.IO.DirectoryInfo(Exe_Path)
                RemoveReadonlyAttribute(fi)
                ' Only files are deleted here, so the Exe folder and its subfolders remain and are
                ' refilled by the copy below.
                Dim fileLS As String() = System.IO.Directory.GetFiles(Exe_Path, "*", IO.SearchOption.AllDirectories)
                'ファイルの削除
                For i As Integer = 0 To fileLS.Length - 1
                    IO.File.Delete(fileLS(i))
                Next i

            End If

            ' All three deletes finish before any copy starts, and an exception at any step skips
            ' the rest, leaving already deleted folders deleted.
            Dim バックアップ先 As String = Mid(Me.Cmb_ドライブ.SelectedItem, 1, 1) & ":\Symphony BackUp\Symphony.BK\"

            'システム復元
            'コピー対象が複数で場合指定し、コピー元のパスの最後に\マークの注意
            'Dataフォルダ コピー
            ToolStripStatusLabel.Text = "システム復元 実行中...Dataフォルダコピー中"
            System.Windows.Forms.Application.DoEvents()
            ' Copies overwrite existing files, and each source subfolder must exist in the backup
            ' or the copy throws.
            My.Computer.FileSystem.CopyDirectory(バックアップ先 & "Data", DATA_Path, True)

            ToolStripStatusLabel.Text = "システム復元 実行中...Reportsフォルダコピー中"
            System.Windows.Forms.Application.DoEvents()
            My.Computer.FileSystem.CopyDirectory(バックアップ先 & "Reports", Report_Path, True)

            'EXE関連コピー
            ToolStripStatusLabel.Text = "システム復元 実行中...Exeフォルダコピー中"
            System.Windows.Forms.Application.DoEvents()
            My.Computer.FileSystem.CopyDirectory(バックアップ先 & "Exe", Exe_Path, True)


        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システム復元処理を中断します。" & Chr(13) & Chr(10) & ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ToolStripStatusLabel.Text = "システム復元 エラー中断しました..."
            ' On error the form stays open with the error status, so the user can retry or choose
            ' another drive.
            Exit Sub
        End Try

        'Data/Reports/EXE　コピーが出来たら
        ToolStripStatusLabel.Text = ""

        MessageBox.Show("システム復元が完了しました。", "システム復元", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Me.Close()

    End Sub

    '******************************************************************************
    'ファイル、フォルダの削除
    '******************************************************************************
    ''' <summary>
    ''' フォルダ内にある読み取り専用のファイル・フォルダの属性を解除する
    ''' </summary>
    ''' <param name="dirInfo">読み取り専用を検索するフォルダ</param>
    Public Shared Sub RemoveReadonlyAttribute(ByVal dirInfo As System.IO.DirectoryInfo)
        '対象フォルダが読み取り専用ならば、属性を解除する
        If (dirInfo.Attributes And IO.FileAttributes.ReadOnly) = IO.FileAttributes.ReadOnly Then
            ' Setting Normal replaces every attribute, so a folder that is both read-only and
            ' hidden also loses hidden.
            dirInfo.Attributes = IO.FileAttributes.Normal
        End If

        'フォルダ内にあるファイルをすべて取得
        Dim allInfo As System.IO.FileInfo() = dirInfo.GetFiles()

        For Each i As System.IO.FileInfo In allInfo
            '読み取り専用ならば、属性を解除する
            If (i.Attributes And IO.FileAttributes.ReadOnly) = IO.FileAttributes.ReadOnly Then
                i.Attributes = IO.FileAttributes.Normal
            End If
        Next

        Dim allDirInfo As System.IO.DirectoryInfo() = dirInfo.GetDirectories()

        'フォルダ内のフォルダをすべて取得
        For Each i As System.IO.DirectoryInfo In allDirInfo
            ' Each subfolder is handled recursively, depth-first, so the whole tree is cleared
            ' before the caller deletes it.
            RemoveReadonlyAttribute(i)
        Next
    End Sub


#End Region

End Class
