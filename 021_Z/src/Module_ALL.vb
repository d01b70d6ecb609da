' Holds the application's shared state as module-level globals: the OLE DB connection, command,
' reader and transaction objects, the folder and INI paths, and the search-result and master-data
' values that other modules read and write. GetAppPath must run first, because it fills every path
' field from the registry, and 余白設定読込 reads the margin INI through one of those fields. The Win32
' profile-string imports give INI access, and GetAllControls walks a form's control tree. Nothing
' here opens connections or loads master values, so those fields keep their initial values until
' other code assigns them.
Imports System.Text
Imports System.Data.OleDb
Imports System.Runtime.InteropServices


Module Module_ALL
    Public Const Limit = "9999/99" '処理期限=99年12月31日
#Region "データベース関連"
    ''' <summary>
    ''' Cnn/Cmd and the Z-suffixed pair are separate connection and command globals; the patient
    ''' copy module reads its source rows through Cmd.
    ''' </summary>
    Public Cnn As OleDbConnection
    Public Cmd As OleDbCommand
    Public CnnZ As OleDbConnection
    Public CmdZ As OleDbCommand
    Public Const RECPASW As String = "YOUR_PASSWORD"
    ''' <summary>
    ''' Rdr is a single shared reader slot, so whoever opens a reader into it must close it before
    ''' another routine reuses it, as the patient copy code does.
    ''' </summary>
    Public Rdr As OleDbDataReader
    ''' <summary>
    ''' Holds whichever transaction was begun last; the patient copy begins it on zCnn and rolls it
    ''' back in its error handler.
    ''' </summary>
    Public OLETxn As OleDbTransaction  'トランザクションオブジェクト

#End Region

#Region "共通文字定数設定"

    'INIファイル変数(sys_path)
    Public SYS_Path As String '
    '各INIファイルパス
    Public 環境INI_Path As String '=sys_path+Exe\環境設定.ini
    Public 余白INI_Path As String '=sys_path+Exe\余白設定.ini
    Public VerINI_Path As String '=sys_path+Exe\バージョン.ini

    Public DATA_Path As String  'dbファイルのパス設定()
    'フォルダ名
    Public ZIP_Path As String 'sys_path+Exe\郵便番号.dat
    Public PLACE_Path As String 'sys_path+PlaceData\位置データ.dat
    Public Report_Path As String 'sys_path+Reports\
    Public Exe_Path As String 'sys_path+Exe

#End Region
    Public SRe_Path As String 'システムの復元のパス

#Region "あいまい検索SQL変数"
    ''' ★★★あいまい検索関連★★★
    'あいまい検索中の時、あいまい時も日付検索時もズバリが成功した場合にあいまい検索は
    '実施されず、”完全一致だと”ことを処理する時に使う
    Public Ret As Short
    Public SQL As String
    '更新終了時にアップデートされたレコード数を返すフラグ
    Public w_Affected As Short
    Public 検索結果CD As String '検索結果の"患者CD"を格納する
    Public 検索結果名 As String '検索結果の"患者名"を格納する
    Public 検索結果名ｶﾅ As String '検索結果の"患者名ｶﾅ"を格納する
    Public 患者検索SQL As String '検索用SQL文字列格納
#End Region

    Public Const EncodeType As Integer = 932

#Region "マスタのデータ格納変数宣言"

    Public M月度 As String
#Region "★マスタ関連(M_機関)の変数★"
    'マスタ変更なし 保持変数 0=初期 1=新規登録 2=新規登録かつ更新された場合なし 3=登録されたデータを更新
    Public M機関ID As Integer
    Public M最大距離 As Decimal '2009/02/09 追加
#End Region
#Region "★マスタ関連(M_会社)の変数★"
    '会社のデータ格納変数宣言 
    Public M会社名1 As String '1行目=年号
    Public M会社名2 As String '2行目=会社名
#End Region

    Public w_RC As Double

    ''' <summary>
    ''' Declared without CharSet, so strings are marshalled as ANSI, while the reader below uses
    ''' CharSet.Auto.
    ''' </summary>
    <DllImport("KERNEL32.DLL", EntryPoint:="WritePrivateProfileString")>
    Public Function WritePrivateProfileString(ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    End Function

    ''' <summary>
    ''' Copies at most nSize characters, including the terminator, into lpReturnedString, and
    ''' returns lpDefault when the section, key or file is missing.
    ''' </summary>
    <DllImport("KERNEL32.DLL", EntryPoint:="GetPrivateProfileString", CharSet:=CharSet.Auto)>
    Public Function GetPrivateProfileString(ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As StringBuilder, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    End Function

#Region "★マスタ関連(M_従事施術者)の変数"
    '従事者のデータ格納変数宣言
    Public M従事施術者名(9) As String
    Public M従事施術者FLG As Integer = 0
#End Region


#End Region

    Public CRレポート名 As String = ""

    ''' <summary>
    ''' Created once when the module initializes, so callers can pass it explicitly for Japanese
    ''' formatting regardless of the machine's current culture.
    ''' </summary>
    Public CI_jaJP As System.Globalization.CultureInfo =
       System.Globalization.CultureInfo.CreateSpecificCulture("ja-JP")

#Region "<参考>各部でのコントロール背景色,文字色の処理に使う変数 "
    '各部でのコントロール背景色,文字色の処理に使う変数
    '（多数必要な場合は、クラス、ファイルを新規作成する事も考慮する）
    Public 選択BackColor As Color = Color.LemonChiffon
    Public 選択ForeColor As Color = SystemColors.WindowText
#End Region


    Public M要加療期間1 As Integer = 5
    Public M要加療期間2 As Integer = 6

#Region "県内 初期設定（県内優先）"
    'M機関県外_表別.VBから
    'マスタの機関の変数に変更なし
    Public M機関CD_鍼 As String = ""
    Public M機関CD_マ As String = ""
    Public M施術所名 As String = ""
    Public M施術者登録番号 As String = ""
    Public M登録記号番号 As String = "" '2011/05/16
    Public M免許番号_鍼 As String = ""
    Public M免許番号_灸 As String = ""
    Public M免許番号_マ As String = ""
    Public M施術者名 As String = ""
    Public M施術者名ｶﾅ As String = ""
    Public M施術所郵便番号 As String = ""
    Public M施術所住所 As String = ""
    Public M施術所電話番号 As String = ""
    Public M施術所FAX番号 As String = "" '2010/08/20
    Public M施術者会員番号 As String = ""
    '2019/08/05 追加
    Public M保健所登録区分 As Integer = 0
    Public M県番号 As String = ""
    '2018/05/08 追加
    Public M預金種別 As Integer = 0
    Public M金融機関名 As String = ""
    Public M金融機関種別 As Integer = 0
    Public M金融機関CD As String = ""
    Public M支店名 As String = ""
    Public M支店種別 As Integer = 0
    Public M支店CD As String = ""
    Public M口座番号 As String = ""
    Public M口座名義人 As String = ""
    Public M口座名義金額ｶﾅ As String = "" '2010/08/20
    '2018/05/08 追加
    Public M委任人名 As String = ""
    Public M委任人郵便番号 As String = ""
    Public M委任人住所 As String = ""
    Public M代理人名 As String = ""
    Public M代理人郵便番号 As String = ""
    Public M代理人住所 As String = ""
    Public M代理人預金種別 As Integer = 0
    Public M代理人金融機関名 As String = ""
    Public M代理人金融機関種別 As Integer = 0
    Public M代理人金融機関CD As String = ""
    Public M代理人支店名 As String = ""
    Public M代理人支店種別 As Integer = 0
    Public M代理人支店CD As String = ""
    Public M代理人口座番号 As String = ""
    Public M代理人口座名義人 As String = ""
    Public M代理人口座名義金額ｶﾅ As String = "" '2010/08/20

    Public M機関県外_機関CD1 As String = ""
    Public M機関県外_機関CD2 As String = ""
    Public M機関県外_県番号1 As String = ""
    Public M機関県外_県番号2 As String = ""
    Public M機関県外_表別1 As String = ""
    Public M機関県外_表別2 As String = ""

#End Region

    'コントロール内のすべてのコントロールを取得する
    Public Function GetAllControls(ByVal top As Control) As Control()
        ' Collects controls depth-first in pre-order: each child comes before its own descendants,
        ' top itself is excluded, and a control with no children yields an empty array.
        Dim buf As ArrayList = New ArrayList
        For Each c As Control In top.Controls
            buf.Add(c)
            buf.AddRange(GetAllControls(c))
        Next
        ' ToArray(GetType(Control)) builds an array typed as Control, which is why the DirectCast
        ' succeeds.
        Return DirectCast(buf.ToArray(GetType(Control)), Control())
    End Function

    'レジストリからアプリケーションのパスを取得する
    Public Function GetAppPath() As Integer
        ' Reads the install folder from the ApplicationPath value under HKEY_LOCAL_MACHINE; a
        ' missing key or value gives Nothing, which is reported as -1 with every path field left
        ' unassigned.
        Dim path As Object = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\FOREST\鍼フォニー.net", "ApplicationPath", Nothing)
        If path Is Nothing Then
            Return -1
        Else
            ' Adds a trailing backslash so the subfolder names below concatenate directly, e.g. a
            ' value ending in \App becomes \App\ before Exe\ is appended.
            If Right(path, 1) <> "\" Then
                path = path & "\"
            End If
            SYS_Path = path
            余白INI_Path = path & "Exe\余白設定.INI"
            環境INI_Path = path & "Exe\環境設定.INI"
            VerINI_Path = path & "Exe\バージョン.INI"
            DATA_Path = path & "Data\"
            ZIP_Path = path & "Exe\郵便番号.dat"
            PLACE_Path = path & "PlaceData\位置データ.dat"
            Report_Path = path & "Reports\"
            ' Exe_Path and SRe_Path have no trailing backslash, unlike DATA_Path and Report_Path,
            ' so callers must add their own separator.
            Exe_Path = path & "Exe"
            SRe_Path = path & "SysRestore"
            Return 0
        End If
    End Function

    '余白設定INIから余白を読み込む（MODE=1の時はTwip換算）
    Public Function 余白設定読込(ByRef 用紙種類 As String, ByRef 余白名 As String, Optional ByRef MODE As Short = 0) As Double
        Dim buf As StringBuilder = New StringBuilder
        ' Capacity 10 is also passed as nSize, so at most nine characters of the value come back
        ' and longer entries are cut off before parsing.
        buf.Capacity = 10
        GetPrivateProfileString(用紙種類, 余白名, "", buf, buf.Capacity, 余白INI_Path)
        ' A missing section or key returns the empty default, which is reported as -1 to signal no
        ' setting.
        If String.IsNullOrEmpty(buf.ToString) Then
            Return -1
        ElseIf MODE = 1 Then
            ' Mode 1 multiplies by 567 for the twip conversion, e.g. a stored 1.5 becomes 850.5;
            ' Double.Parse uses the current culture and throws on non-numeric text.
            Return Double.Parse(buf.ToString) * 567
        Else
            Return Double.Parse(buf.ToString)
        End If
    End Function

End Module
