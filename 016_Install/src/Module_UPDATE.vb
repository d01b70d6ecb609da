Imports System.IO

''' <summary>
''' 実行中のプログラムを閉じる（メインメニューとアップデートで共用）。
''' </summary>
Module Module_UPDATE

    ''' <summary>
    ''' 名前（Exe名、拡張子なし）のプログラムが実行中なら、そのメインウィンドウを閉じる。例外は出さない。
    ''' Mono ではプログラムのプロセス名が mono-sgen になるため、コマンドラインの Exe名でも探す。
    ''' </summary>
    Public Sub Process_CloseMainWindow(ByVal name As String)
        Dim procs() As Process
        Try
            procs = Process.GetProcesses()
        Catch ex As Exception
            Exit Sub
        End Try
        For Each p As Process In procs
            Try
                If Process_名前一致(p, name) Then
                    p.CloseMainWindow()
                End If
            Catch ex As Exception
                ' 終了済み・権限なしのプロセスは無視
            End Try
        Next
    End Sub

    Private Function Process_名前一致(ByVal p As Process, ByVal name As String) As Boolean
        If String.Equals(p.ProcessName, name, StringComparison.OrdinalIgnoreCase) Then Return True

        Dim cmdline As String = "/proc/" & p.Id & "/cmdline"
        If Not File.Exists(cmdline) Then Return False
        ' 引数は NUL 区切り（mono <パス>\name.exe ...）
        For Each arg As String In File.ReadAllText(cmdline).Split(ChrW(0))
            If String.Equals(Path.GetFileName(arg.Replace("\"c, "/"c)), name & ".exe", StringComparison.OrdinalIgnoreCase) Then
                Return True
            End If
        Next
        Return False
    End Function

End Module
