Imports System.IO

''' <summary>
''' A throwaway installation folder, laid out as the start script lays one out, and the registry
''' value that GetAppPath reads pointing at it.
''' </summary>
Public Class TestInstall
    Implements IDisposable

    Public Const RegistryKey As String = "HKEY_LOCAL_MACHINE\SOFTWARE\FOREST\鍼フォニー.net"
    ''' <summary>The installation folder, without a trailing separator (the code adds "\").</summary>
    Public ReadOnly Root As String

    Public Sub New()
        Root = Path.Combine(Path.GetTempPath(), "suite-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(Root, "Exe"))
        Directory.CreateDirectory(Path.Combine(Root, "Data"))
        Directory.CreateDirectory(Path.Combine(Root, "Reports"))
        Microsoft.Win32.Registry.SetValue(RegistryKey, "ApplicationPath", Root)
    End Sub

    Public Shared Sub RemoveRegistryValue()
        Using key = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\FOREST\鍼フォニー.net", True)
            If key IsNot Nothing Then key.DeleteValue("ApplicationPath", False)
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        RemoveRegistryValue()
        Try
            Directory.Delete(Root, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
