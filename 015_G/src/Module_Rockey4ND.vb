' Checks a Rockey USB key through the native Rockey4ND.dll and returns a numeric value read from
' it, or -999 after showing an error dialog. Rockey_READ sets the shared passwords, finds the
' first key and asks ドングル読込 to open it, check ModuleZone and read its data. If that key fails, it
' finds one more key and repeats the same steps. Both functions pass values through the
' module-level Handle, HandleNum, Lp1, Lp2 and Pw1–Pw4, so ドングル読込 depends on Rockey_READ having
' run first.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.ControlChars
Module Module_Rockey4ND

    ''' <summary>
    ''' Each call passes a function code, a handle, two UInteger and four UShort slots by reference,
    ''' and the first byte of a buffer. The Short result is compared against ERR_SUCCESS.
    ''' </summary>
    Declare Function Rockey Lib "Rockey4ND.dll" (ByVal func As Short, ByRef handle As UShort, ByRef lp1 As UInteger, ByRef lp2 As UInteger, ByRef p1 As UShort, ByRef p2 As UShort, ByRef p3 As UShort, ByRef p4 As UShort, ByRef buffer As Byte) As Short

    ''' <summary>
    ''' Slot 1 holds the handle from RY_FIND and slot 2 the handle from RY_FIND_NEXT. HandleNum
    ''' chooses which slot every call uses.
    ''' </summary>
    Dim Handle(2) As UShort
    Dim Lp1 As UInteger
    Dim Lp2 As UInteger
    ''' <summary>
    ''' Rockey_READ sets these, and ドングル読込 reuses them for its open and close calls.
    ''' </summary>
    Dim Pw1 As UShort
    Dim Pw2 As UShort
    Dim Pw3 As UShort
    Dim Pw4 As UShort

    Const RY_FIND = 1
    Const RY_FIND_NEXT = 2
    Const RY_OPEN = 3
    Const RY_CLOSE = 4
    Const RY_READ = 5
    Const RY_WRITE = 6
    Const RY_RANDOM = 7
    Const RY_SEED = 8
    Const RY_WRITE_USERID = 9
    Const RY_READ_USERID = 10
    Const RY_SET_MOUDLE = 11
    Const RY_CHECK_MOUDLE = 12
    Const RY_WRITE_ARITHMETIC = 13
    Const RY_CALCULATE1 = 14
    Const RY_CALCULATE2 = 15
    Const RY_CALCULATE3 = 16
    Const RY_DECREASE = 17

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
    Const ERR_AR_BADCOMMAND = 20
    Const ERR_AR_UNKNOWN_OPCODE = 21
    Const ERR_AR_WRONGBEGIN = 22
    Const ERR_AR_WRONG_END = 23
    Const ERR_AR_VALUEOVERFLOW = 24
    Const ERR_UNKNOWN = 65535
    Const ERR_RECEIVE_NULL = 256
    Const ERR_PRNPORT_BUSY = 257

    Dim HandleNum As Short = 1
    ''' <summary>
    ''' Module number passed as p1 to RY_CHECK_MOUDLE.
    ''' </summary>
    Dim ModuleZone As Integer = 4
    Dim ModuleName As String = "サンプル自治体"

    'ROCKEYドングル使用判定
    Public Function Rockey_READ() As Short
        Dim buf(1024) As Byte
        Dim module_value As Short = 0

        Pw1 = Convert.ToUInt16(&HBB4D)
        Pw2 = Convert.ToUInt16(&H8844)
        Pw3 = Convert.ToUInt16(&H482E)
        Pw4 = Convert.ToUInt16(&H4488)

        ' Resetting here means each call starts again from the first key, even after a previous
        ' call moved on to slot 2.
        HandleNum = 1
        Ret = Rockey(RY_FIND, Handle(HandleNum), Lp1, Lp2, Pw1, Pw2, Pw3, Pw4, buf(0))

        If Ret <> ERR_SUCCESS Then
            MessageBox.Show("【認証失敗】USBキーが認証できません" & Chr(13) & Chr(10) & "確認して下さい(Num=" & HandleNum & ",Error Code=" & Convert.ToString(Ret) & ")", "USBキー認証エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -999
        Else
            module_value = ドングル読込()
            ' Any non-negative value counts as success, including 0, which is returned when the
            ' key's data is empty.
            If module_value >= 0 Then
                Return module_value
            End If

            ' The first key failed, so the next key's handle goes into slot 2.
            HandleNum += 1
            Ret = Rockey(RY_FIND_NEXT, Handle(HandleNum), Lp1, Lp2, Pw1, Pw2, Pw3, Pw4, buf(0))

            If Ret <> ERR_SUCCESS Then
                MessageBox.Show("【認証失敗】USBキーは " & ModuleName & "用ではありません" & Chr(13) & Chr(10) & "確認して下さい(Num=" & HandleNum & ",Error Code=" & Convert.ToString(Ret) & ")", "USBキー認証エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return -999
            Else
                module_value = ドングル読込()
                If module_value >= 0 Then
                    Return module_value
                End If

                ' No third key is searched, so failure on the second key ends the check here.
                MessageBox.Show("【認証失敗】USBキーは " & ModuleName & "用ではありません" & Chr(13) & Chr(10) & "確認して下さい(Num=9,Error Code=-999)", "USBキー認証エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return -999
            End If
        End If
    End Function

    'ドングルの内容を読む
    Public Function ドングル読込() As Short
        Dim buf(1024) As Byte
        Dim ZONE_NO As Integer
        ' Opens whichever handle the preceding find call stored at HandleNum.
        Ret = Rockey(RY_OPEN, Handle(HandleNum), Lp1, Lp2, Pw1, Pw2, Pw3, Pw4, buf(0))

        If Ret <> ERR_SUCCESS Then
            MessageBox.Show("【認証失敗】USBキーをオープン出来ません" & Chr(13) & Chr(10) & "確認して下さい(Num=" & HandleNum & ",Error Code=" & Convert.ToString(Ret) & ")", "USBキー認証エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -999
        End If

        'モジュール読込
        Ret = Rockey(RY_CHECK_MOUDLE, Handle(HandleNum), Lp1, Lp2, ModuleZone, ZONE_NO, Pw3, Pw4, buf(0))

        ' ZONE_NO is filled by the check call, and only the value 1 leads on to reading data. Any
        ' other value closes the key and returns -999.
        If Ret <> ERR_SUCCESS Then
            MessageBox.Show("【認証失敗】モジュール値を読み込めません" & Chr(13) & Chr(10) & "確認して下さい(Num=" & HandleNum & ",Error Code=" & Convert.ToString(Ret) & ")", "USBキー認証エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -999
        Else
            If ZONE_NO = 1 Then
                Dim Addr As Integer
                Dim Size As Integer
                Dim ModuleValue As String
                Dim ModuleKey As Integer

                '情報を読込む
                Addr = &H0
                Size = &H2
                ' Reads from address 0 into buf. Addr and Size go in the p1 and p2 slots.
                Ret = Rockey(RY_READ, Handle(HandleNum), Lp1, Lp2, Addr, Size, Pw3, Pw4, buf(0))

                If Ret <> ERR_SUCCESS Then
                    MessageBox.Show("【認証失敗】USBキーを読み込めません" & Chr(13) & Chr(10) & "確認して下さい(Num=" & HandleNum & ",Error Code=" & Convert.ToString(Ret) & ")", "USBキー認証エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return -999
                End If

                ModuleValue = ""
                ' Bytes are taken as characters until a zero byte is reached. For example, bytes
                ' '4','2',0 give "42" and ModuleKey 42.
                For i = 0 To Size
                    If buf(i) = 0 Then
                        Exit For
                    End If
                    ModuleValue = ModuleValue & Convert.ToChar(buf(i))
                Next i
                If String.IsNullOrEmpty(ModuleValue) Then
                    ModuleKey = 0
                Else
                    ' Int32.Parse throws if the bytes do not form a decimal number.
                    ModuleKey = Int32.Parse(ModuleValue)
                End If

                ' The close result is assigned to Ret but not checked before the key is returned.
                Ret = Rockey(RY_CLOSE, Handle(HandleNum), Lp1, Lp2, Pw1, Pw2, Pw3, Pw4, buf(0))

                Return ModuleKey
            Else
                Ret = Rockey(RY_CLOSE, Handle(HandleNum), Lp1, Lp2, Pw1, Pw2, Pw3, Pw4, buf(0))
                Return -999
            End If
        End If
    End Function

End Module
