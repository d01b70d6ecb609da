Imports System.IO
Imports System.Text
Imports Mono.Data.Sqlite

''' <summary>
''' A throwaway installation folder, laid out as start.sh lays one out: Exe with the INI files
''' (setup/Exe) and 郵便番号.dat (setup/zip.sql), Data\yyyyMM\鍼フォニー.dat made from setup/schema.sql
''' with M_管理.月度 set to the month, 環境設定.INI [DATASOURCE] NAME pointing at it, Reports, the
''' registry value that GetAppPath reads pointing at the folder, and CRYSTAL_PRINT_FOLDER naming
''' its Printed folder (cleared again by Dispose).
''' </summary>
Public Class TestInstall
    Implements IDisposable

    Public Const RegistryKey As String = "HKEY_LOCAL_MACHINE\SOFTWARE\FOREST\鍼フォニー.net"
    ''' <summary>The installation folder, without a trailing separator (the code adds "\").</summary>
    Public ReadOnly Root As String
    ''' <summary>The first day of the installation's month.</summary>
    Public ReadOnly Month As Date
    ''' <summary>The month's folder name under Data, "yyyyMM".</summary>
    Public ReadOnly MonthFolder As String

    ''' <param name="yearMonth">The month as "yyyyMM"; fixed by default so that tests repeat.</param>
    Public Sub New(Optional yearMonth As String = "202410")
        Root = Path.Combine(Path.GetTempPath(), "suite-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(Root, "Exe"))
        Directory.CreateDirectory(Path.Combine(Root, "Data"))
        Directory.CreateDirectory(Path.Combine(Root, "Reports"))
        For Each ini In Directory.GetFiles(Path.Combine(SetupFolder, "Exe"), "*.INI")
            File.Copy(ini, Path.Combine(Root, "Exe", Path.GetFileName(ini)))
        Next
        RunScript(ZipFile, File.ReadAllText(Path.Combine(SetupFolder, "zip.sql")))
        Month = Date.ParseExact(yearMonth, "yyyyMM", Globalization.CultureInfo.InvariantCulture)
        MonthFolder = yearMonth
        AddMonth(yearMonth)
        WriteIni("環境設定.INI", "DATASOURCE", "NAME", yearMonth)
        Microsoft.Win32.Registry.SetValue(RegistryKey, "ApplicationPath", Root)
        Environment.SetEnvironmentVariable("CRYSTAL_PRINT_FOLDER", PrintFolder)
    End Sub

    ''' <summary>The month's database, Data\yyyyMM\鍼フォニー.dat.</summary>
    Public ReadOnly Property DataFile As String
        Get
            Return MonthFile(MonthFolder)
        End Get
    End Property

    ''' <summary>The postal-code file, Exe\郵便番号.dat.</summary>
    Public ReadOnly Property ZipFile As String
        Get
            Return Path.Combine(Root, "Exe", "郵便番号.dat")
        End Get
    End Property

    ''' <summary>The folder CRYSTAL_PRINT_FOLDER names, Printed: the Crystal stand-in writes what is printed there (made by the first print).</summary>
    Public ReadOnly Property PrintFolder As String
        Get
            Return Path.Combine(Root, "Printed")
        End Get
    End Property

    ''' <summary>The printed reports' XML roots, in the order they were printed (the file names begin with the time).</summary>
    Public Function Printed() As List(Of XElement)
        Return Directory.GetFiles(PrintFolder).OrderBy(Function(x) x).Select(Function(x) XDocument.Load(x).Root).ToList()
    End Function

    Public Function MonthFile(yearMonth As String) As String
        Return Path.Combine(Root, "Data", yearMonth, "鍼フォニー.dat")
    End Function

    ''' <summary>
    ''' Makes another month's database from the schema, as start.sh does for a new month, with
    ''' M_管理.月度 set to that month. The INI keeps pointing at the installation's month.
    ''' </summary>
    Public Function AddMonth(yearMonth As String) As String
        Dim file As String = MonthFile(yearMonth)
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        RunScript(file, IO.File.ReadAllText(Path.Combine(SetupFolder, "schema.sql")))
        Dim first As Date = Date.ParseExact(yearMonth, "yyyyMM", Globalization.CultureInfo.InvariantCulture)
        Execute(file, "UPDATE [M_管理] SET 月度=?", first.ToString("yyyy-MM-dd 00:00:00"))
        Return file
    End Function

    ''' <summary>Runs SQL with positional ? parameters on the month's database; returns the row count.</summary>
    Public Function Sql(text As String, ParamArray values() As Object) As Integer
        Return Execute(DataFile, text, values)
    End Function

    ''' <summary>The first column of the first row, or Nothing.</summary>
    Public Function Scalar(text As String, ParamArray values() As Object) As Object
        Using cnn = Open(DataFile), cmd = Command(cnn, text, values)
            Dim value As Object = cmd.ExecuteScalar()
            Return If(value Is DBNull.Value, Nothing, value)
        End Using
    End Function

    ''' <summary>All rows of a query on the month's database.</summary>
    Public Function Query(text As String, ParamArray values() As Object) As DataTable
        Return QueryFile(DataFile, text, values)
    End Function

    ''' <summary>All rows of a query on a database file, e.g. another month's (MonthFile).</summary>
    Public Shared Function QueryFile(file As String, text As String, ParamArray values() As Object) As DataTable
        Using cnn = Open(file), cmd = Command(cnn, text, values), rdr = cmd.ExecuteReader()
            Dim table As New DataTable()
            table.Load(rdr)
            Return table
        End Using
    End Function

    Public Shared Function Execute(file As String, text As String, ParamArray values() As Object) As Integer
        Using cnn = Open(file), cmd = Command(cnn, text, values)
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>A patient's calendar row (E_患者シート（施術）) in a month file, with 施術A on the given days.</summary>
    Public Shared Sub Treat(file As String, id As String, days As IEnumerable(Of Integer))
        Execute(file, "INSERT INTO [E_患者シート（施術）] (患者ID," & String.Join(",", days.Select(Function(d) "施術A" & d)) &
                ") VALUES (?" & String.Concat(days.Select(Function(d) ",1")) & ")", id)
    End Sub

    ''' <summary>Sets key=value in [section] of an INI file in Exe (UTF-8), adding what is absent.</summary>
    Public Sub WriteIni(fileName As String, section As String, key As String, value As String)
        Dim file As String = Path.Combine(Root, "Exe", fileName)
        Dim lines As New List(Of String)(IO.File.ReadAllLines(file, Encoding.UTF8))
        Dim start As Integer = lines.IndexOf("[" & section & "]")
        If start < 0 Then
            lines.Add("[" & section & "]")
            start = lines.Count - 1
        End If
        Dim i As Integer = start + 1
        Do While i < lines.Count AndAlso Not lines(i).StartsWith("[")
            If lines(i).StartsWith(key & "=") Then
                lines(i) = key & "=" & value
                Exit Do
            End If
            i += 1
        Loop
        If i = lines.Count OrElse lines(i).StartsWith("[") Then lines.Insert(i, key & "=" & value)
        IO.File.WriteAllLines(file, lines, New UTF8Encoding(False))
    End Sub

    ''' <summary>The text of an INI file in Exe, its line ends as vbLf.</summary>
    Public Function ReadIni(fileName As String) As String
        Return File.ReadAllText(Path.Combine(Root, "Exe", fileName)).Replace(vbCr, "")
    End Function

    ''' <summary>The repository's setup folder (schema, INI files), found above the test binaries.</summary>
    Public Shared ReadOnly Property SetupFolder As String
        Get
            Dim dir As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
            Do Until dir Is Nothing OrElse IO.File.Exists(Path.Combine(dir.FullName, "setup", "schema.sql"))
                dir = dir.Parent
            Loop
            If dir Is Nothing Then Throw New FileNotFoundException("setup/schema.sql not found above " & AppDomain.CurrentDomain.BaseDirectory)
            Return Path.Combine(dir.FullName, "setup")
        End Get
    End Property

    Private Shared Sub RunScript(file As String, script As String)
        Using cnn As New SqliteConnection("Data Source=" & file)
            cnn.Open()
            Using cmd = cnn.CreateCommand()
                cmd.CommandText = script
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Shared Function Open(file As String) As SqliteConnection
        Dim cnn As New SqliteConnection("Data Source=" & file & ";FailIfMissing=True")
        cnn.Open()
        Return cnn
    End Function

    Private Shared Function Command(cnn As SqliteConnection, text As String, values() As Object) As SqliteCommand
        Dim cmd = cnn.CreateCommand()
        cmd.CommandText = text
        For Each value In values
            cmd.Parameters.Add(New SqliteParameter() With {.Value = value})
        Next
        Return cmd
    End Function

    Public Shared Sub RemoveRegistryValue()
        Using key = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\FOREST\鍼フォニー.net", True)
            If key IsNot Nothing Then key.DeleteValue("ApplicationPath", False)
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        RemoveRegistryValue()
        Environment.SetEnvironmentVariable("CRYSTAL_PRINT_FOLDER", Nothing)
        Try
            Directory.Delete(Root, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
