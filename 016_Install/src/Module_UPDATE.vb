Imports System.IO

''' <summary>
''' プログラムの起動と、実行中のプログラムを閉じる処理（メインメニューとアップデートで共用）。
''' </summary>
Module Module_UPDATE

    ''' <summary>Process_Start で起動したプログラム（Exe名, プロセス）。</summary>
    Private 起動プロセス As New List(Of KeyValuePair(Of String, Process))

    ''' <summary>
    ''' Exe フォルダのプログラム（name.exe）を起動する。起動できない時はメッセージのみ。
    ''' </summary>
    Public Sub Process_Start(ByVal name As String)
        ' The program is looked for only in the Exe folder, and its name is given without the
        ' extension.
        Dim exe As String = Exe_Path & "\" & name & ".exe"
        Try
            ' Checking first makes a missing file show its full path in the same message as any
            ' other launch error.
            If Not File.Exists(exe) Then
                Throw New FileNotFoundException(exe)
            End If
            ' Mono は "\" 区切りのパスで起動したプログラムの設定ファイル（name.exe.config）を読まない
            起動プロセス.Add(New KeyValuePair(Of String, Process)(name, Process.Start(exe.Replace("\"c, Path.DirectorySeparatorChar))))
        Catch ex As Exception
            ' A failed launch is not added to the list and is reported only by this message.
            MessageBox.Show("「" & name & "」を起動できません。" & vbCrLf & "（" & ex.Message & "）",
                            "起動エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' 名前（Exe名、拡張子なし）のプログラムが実行中なら、そのメインウィンドウを閉じる。例外は出さない。
    ''' Mono ではプロセス名が mono-sgen になるため、Process_Start で起動したものと、
    ''' コマンドラインの Exe名からも探す。
    ''' </summary>
    Public Sub Process_CloseMainWindow(ByVal name As String)
        ' Processes started here are closed first, because on Mono their process name does not
        ' match the program name.
        For Each kv In 起動プロセス
            If kv.Key = name Then Process_Close(kv.Value)
        Next
        ' If GetProcesses fails, the empty array makes the loop below do nothing.
        Dim procs() As Process = {}
        Try
            procs = Process.GetProcesses()
        Catch ex As Exception
        End Try
        For Each p As Process In procs
            If Process_名前一致(p, name) Then Process_Close(p)
        Next
    End Sub

    Private Sub Process_Close(ByVal p As Process)
        Try
            ' CloseMainWindow only asks the window to close and does not end the process. A
            ' process that has already exited is skipped.
            If Not p.HasExited Then p.CloseMainWindow()
        Catch ex As Exception
            ' 終了済み・権限なしのプロセスは無視
        End Try
    End Sub

    Private Function Process_名前一致(ByVal p As Process, ByVal name As String) As Boolean
        Try
            ' The process name alone is enough for a program that runs natively.
            If String.Equals(p.ProcessName, name, StringComparison.OrdinalIgnoreCase) Then Return True
            ' 引数は NUL 区切り（mono <パス>\name.exe ...）
            Dim cmdline As String = "/proc/" & p.Id & "/cmdline"
            ' The /proc command line exists only on Linux, so elsewhere a name mismatch returns
            ' False.
            If Not File.Exists(cmdline) Then Return False
            For Each arg As String In File.ReadAllText(cmdline).Split(ChrW(0))
                ' Backslashes are turned into slashes so that GetFileName on Linux reduces
                ' "C:\Exe\name.exe" to "name.exe".
                If String.Equals(Path.GetFileName(arg.Replace("\"c, "/"c)), name & ".exe", StringComparison.OrdinalIgnoreCase) Then
                    Return True
                End If
            Next
        Catch ex As Exception
        End Try
        ' Any error while reading a process counts as no match.
        Return False
    End Function

End Module
