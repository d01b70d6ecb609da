' STAND-IN for the speech component VbPCTK (the COM class "VbPCTK.Voice", a Windows text-to-speech
' engine that cannot be had here). 016_Install makes it with CreateObject("VbPCTK.Voice") when
' HKCR\VbPCTK.Voice is registered; the Visual Basic run-time finds this class by its ProgId in the
' program's folder. It speaks through espeak-ng where that is installed, and is silent elsewhere.
' Only the members 016_Install calls are here: Cancel, Go, BusyWait.
Imports System.Runtime.InteropServices

<ProgId("VbPCTK.Voice")>
Public Class Voice

    ''' <summary>The speech now playing (Nothing when silent).</summary>
    Private speech As Process

    ''' <summary>Stops the speech now playing.</summary>
    Public Sub Cancel()
        Try
            If speech IsNot Nothing AndAlso Not speech.HasExited Then speech.Kill()
        Catch ex As InvalidOperationException
        End Try
        speech = Nothing
    End Sub

    ''' <summary>
    ''' Starts speaking the text and returns at once. The callers put Chr(&amp;HFE) between phrases:
    ''' each becomes a pause.
    ''' </summary>
    Public Sub Go(ByVal text As String)
        Cancel()
        Dim phrases As String = text.Replace(Chr(&HFE), "、 ")
        Try
            Dim info As New ProcessStartInfo("espeak-ng") With {
                .Arguments = "-v ja """ & phrases.Replace("""", "") & """",
                .UseShellExecute = False}
            speech = Process.Start(info)
        Catch ex As System.ComponentModel.Win32Exception
            ' no speech engine on this machine: nothing is heard
            speech = Nothing
        End Try
    End Sub

    ''' <summary>Waits until the speech now playing has been spoken.</summary>
    Public Sub BusyWait()
        If speech IsNot Nothing Then speech.WaitForExit()
    End Sub

End Class
