''' <summary>
''' Looks for a Rockey4 ND USB key through the native Rockey call and returns a number stored in the
''' key's memory. Rockey_READ sets the passwords, finds the first key and checks it with ドングル読込; if
''' that check fails, it finds the next key and checks again. ドングル読込 opens the key in
''' Handle(HandleNum), requires module zone 4 to report 1, reads its leading bytes as decimal digits
''' and closes it. Handles, HandleNum, Lp1, Lp2 and Pw1–Pw4 are module-level state shared by both
''' functions, and any failure returns -999. The same file defines a Crystal report class with an
''' embedded layout and a cached wrapper that creates it.
''' </summary>
Module Module_Rockey4ND

#Region "Declare定数"
    'declare.bas for VB , bianli mode.
    Const RY_FIND = 1              '// Find Rockey4 ND
    Const RY_FIND_NEXT = 2         '// Find All Rockey4 ND
    Const RY_OPEN = 3              '// Open Rockey4 ND
    Const RY_CLOSE = 4             '// Close Roatoy4
    Const RY_READ = 5              '// Read data 
    Const RY_WRITE = 6             '// Write Data 
    Const RY_RANDOM = 7            '// Random 
    Const RY_SEED = 8              '// Write Seed 
    Const RY_WRITE_USERID = 9      '// Write UserID 
    Const RY_READ_USERID = 10      '// Read userID 
    Const RY_SET_MOUDLE = 11       '// Set Moudle Value 
    Const RY_CHECK_MOUDLE = 12     '// Check Moudle Value 
    Const RY_WRITE_ARITHMETIC = 13  '// Write Moudle Value 
    Const RY_CALCULATE1 = 14        '// Arithemetic 1 
    Const RY_CALCULATE2 = 15        '// Arithmetic 2  
    Const RY_CALCULATE3 = 16        '// Arithmetic 3  
    Const RY_DECREASE = 17          '// Decrease 

    ''' <summary>
    ''' ERR_* values are Rockey's return codes; this module only tests for zero and shows any other
    ''' code as a number in its dialogs.
    ''' </summary>
    Const ERR_SUCCESS = 0
    Const ERR_NO_PARALLEL_PORT = 1
    Const ERR_NO_DRIVER = 2
    Const ERR_NO_ROCKEY = 3
    Const ERR_INVALID_PASSWORD = 4
    Const ERR_INVALID_PASSWORD_OR_ID = 5
    Const ERR_SETID = 6
    Const ERR_INVALID_ADDR_OR_SIZE = 7
    Const ERR_UNKNOWN_COMMAND = 8
    Const ERR_NOTBELEVEL3 = 9
    Const ERR_READ = 10
    Const ERR_WRITE = 11
    Const ERR_RANDOM = 12
    Const ERR_SEED = 13
    Const ERR_CALCULATE = 14
    Const ERR_NO_OPEN = 15
    Const ERR_OPEN_OVERFLOW = 16
    Const ERR_NOMORE = 17
    Const ERR_NEED_FIND = 18
    Const ERR_DECREASE = 19
    Const ERR_AR_BADCOMMAND = 20  '// Bad Instruction
    Const ERR_AR_UNKNOWN_OPCODE = 21 '//UnKnown OP_CODE 
    Const ERR_AR_WRONGBEGIN = 22  '//the Begin instruction is not found 
    Const ERR_AR_WRONG_END = 23     '//the END instruction is not found 
    Const ERR_AR_VALUEOVERFLOW = 24 '//memory overflow

    Const ERR_UNKNOWN = 65535
    Const ERR_RECEIVE_NULL = 256
    Const ERR_PRNPORT_BUSY = 257
#End Region

    ''' <summary>
    ''' Slot 1 receives the first key found and slot 2 the next one, chosen through HandleNum.
    ''' </summary>
    Dim Handle(2) As UShort
    Dim HandleNum As Short = 1

    ''' <summary>
    ''' Lp1, Lp2 and Pw1–Pw4 are passed ByRef to every Rockey call, so the native side can overwrite
    ''' them between calls.
    ''' </summary>
    Dim Lp1 As UInteger
    Dim Lp2 As UInteger
    Dim Pw1 As UShort
    Dim Pw2 As UShort
    Dim Pw3 As UShort
    Dim Pw4 As UShort

    ''' <summary>
    ''' Passed in the p1 position of RY_CHECK_MOUDLE to select the zone whose value is checked.
    ''' </summary>
    Dim ModuleZone As Integer = 4           '保存するモジュールゾーン番号
    ''' <summary>
    ''' Every argument after func is ByRef so results come back to the caller; callers pass
    ''' buffer(0) of a Dim buffer(1024) array, which is 1025 bytes.
    ''' </summary>
    Public Declare Function Rockey Lib "Rockey4ND.dll" _
    (
        func As Short,
        ByRef handle As UShort,
        ByRef lp1 As UInteger,
        ByRef lp2 As UInteger,
        ByRef p1 As UShort,
        ByRef p2 As UShort,
        ByRef p3 As UShort,
        ByRef p4 As UShort,
        ByRef buffer As Byte
        ) As Short

    'インターフェース
    'フリーWorksFFIから追加
    Dim ModuleName As String = "岐阜県"

    Public Function Rockey_READ() As Short

        Dim buffer(1024) As Byte
        Dim moduleNo As Short = 0

        Pw1 = Convert.ToUInt16(47925)
        Pw2 = Convert.ToUInt16(34884)
        Pw3 = Convert.ToUInt16(18478)
        Pw4 = Convert.ToUInt16(17544)

        ' Resetting HandleNum makes each call start again at slot 1, whatever an earlier call left
        ' in it.
        HandleNum = 1
        ' RY_FIND writes the first key's handle into Handle(1) and uses the passwords set just
        ' above.
        Ret = Rockey(RY_FIND, Handle(HandleNum), Lp1, Lp2, Pw1, Pw2, Pw3, Pw4, buffer(0))
        If Ret <> 0 Then
            MessageBox.Show("【認証失敗】USBキーが認証できません" & vbCrLf & "確認して下さい(Num=" & HandleNum & ",Error Code=" & Ret & ")", "USBキー認証エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -999
        End If

        moduleNo = ドングル読込()
        ' A result of zero or more means the key passed; -999 moves on to the next key.
        If moduleNo >= 0 Then Return moduleNo

        HandleNum = HandleNum + 1S
        ' RY_FIND_NEXT stores the second key's handle in Handle(2), which ドングル読込 then uses through
        ' HandleNum.
        Ret = Rockey(RY_FIND_NEXT, Handle(HandleNum), Lp1, Lp2, Pw1, Pw2, Pw3, Pw4, buffer(0))
        If Ret <> 0 Then
            MessageBox.Show("【認証失敗】USBキーは " & ModuleName & "用ではありません" & vbCrLf & "確認して下さい(Num=" & HandleNum & ",Error Code=" & Ret & ")", "USBキー認証エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -999
        End If

        moduleNo = ドングル読込()
        If moduleNo >= 0 Then Return moduleNo

        ' Reached when both keys were found but neither passed; Num=9 is fixed text.
        MessageBox.Show("【認証失敗】USBキーは " & ModuleName & "用ではありません" & vbCrLf & "確認して下さい(Num=9,Error Code=-999)", "USBキー認証エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Return -999

    End Function

    ''' <summary>
    ''' Requires Handle(HandleNum) and Pw1–Pw4 to be set by a prior find in Rockey_READ; returns the
    ''' parsed number or -999.
    ''' </summary>
    Public Function ドングル読込() As Short

        Dim buffer(1024) As Byte

        Ret = Rockey(RY_OPEN, Handle(HandleNum), Lp1, Lp2, Pw1, Pw2, Pw3, Pw4, buffer(0))
        Dim ModuleNum As Integer

        If Ret <> 0 Then
            MessageBox.Show("【認証失敗】USBキーをオープン出来ません" & vbCrLf & "確認して下さい(Num=" & HandleNum & ",Error Code=" & Ret & ")", "USBキー認証エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -999
        End If

        ' The zone goes in the p1 position and the result comes back through p2; VB copies the
        ' UShort result back into the Integer ModuleNum after the call.
        Ret = Rockey(RY_CHECK_MOUDLE, Handle(HandleNum), Lp1, Lp2, ModuleZone, ModuleNum, Pw3, Pw4, buffer(0))

        If Ret <> 0 Then
            MessageBox.Show("【認証失敗】モジュール値を読み込めません" & vbCrLf & "確認して下さい(Num=" & HandleNum & ",Error Code=" & Ret & ")", "USBキー認証エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -999
        End If

        ' A key whose module value is not 1 is closed and rejected without a dialog, so
        ' Rockey_READ can move on to the next key.
        If ModuleNum <> 1 Then
            Ret = Rockey(RY_CLOSE, Handle(HandleNum), Lp1, Lp2, Pw1, Pw2, Pw3, Pw4, buffer(0))
            Return -999
        End If

        Dim offset As Integer = 0
        Dim length As Integer = 2
        ' Offset and length go in the p1 and p2 positions and request 2 bytes from address 0 into
        ' buffer.
        Ret = Rockey(RY_READ, Handle(HandleNum), Lp1, Lp2, offset, length, Pw3, Pw4, buffer(0))
        If Ret <> 0 Then
            MessageBox.Show("【認証失敗】USBキーを読み込めません" & vbCrLf & "確認して下さい(Num=" & HandleNum & ",Error Code=" & Ret & ")", "USBキー認証エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -999
        End If

        Dim ModuleNo As String = ""
        Dim NO As Integer
        ' Indices 0 through length inclusive are read as characters until the first zero byte; for
        ' example, bytes 0x31 0x32 0x00 give "12".
        For i As Integer = 0 To length
            If buffer(i) = 0 Then Exit For
            ModuleNo &= Convert.ToChar(buffer(i))
        Next

        ' An empty string, where the first byte is zero, yields 0, which Rockey_READ accepts; text
        ' that is not a number makes Integer.Parse throw, and nothing here catches it.
        If String.IsNullOrEmpty(ModuleNo) Then
            NO = 0
        Else
            NO = Integer.Parse(ModuleNo)
        End If

        ' The close result is stored in Ret but not checked.
        Ret = Rockey(RY_CLOSE, Handle(HandleNum), Lp1, Lp2, Pw1, Pw2, Pw3, Pw4, buffer(0))

        Return CShort(NO)

    End Function

End Module

#Region "CrystalReportレポート起動"
''' <summary>
''' CrystalReportレポートを起動する
''' </summary>
''' <remarks></remarks>
Public Class CR起動レポート
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The setters discard the value, so the base ReportClass always locates the embedded layout
    ''' through this fixed name and FullResourceName.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "CR起動レポート.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "鍼フォニー.CR起動レポート.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Sections are taken by position, so Section1–Section5 assume the report defines at
            ' least five sections in this order.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

End Class

''' <summary>
''' Implements ICachedReport so the Crystal caching layer can create CR起動レポート instances on demand.
''' </summary>
<Global.System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedCR起動レポート
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The cache settings are fixed: cacheable, no shared database logon and the library's default
    ''' timeout; all the setters ignore their values.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As TimeSpan)
        End Set
    End Property

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument _
    Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim oRpt As CR起動レポート = New CR起動レポート

        ' The new report gets this component's Site, so it belongs to the same container.
        oRpt.Site = Me.Site
        Return oRpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String _
    Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' The default caching is based on the query string, If you need more 
        ' precise control of your reports caching override this method.               
        Return Nothing
    End Function

End Class
#End Region
