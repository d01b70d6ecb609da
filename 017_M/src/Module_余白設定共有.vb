''' <summary>
''' Loads and saves margin and layout settings for the M余白設定 form, using an INI file as the store.
''' INIファイル読込 fills the form: four labelled rows get top and left margins, and radio buttons get
''' receipt size, print pattern, receipt type, sending-sheet size and the 委任欄 flag. データ登録 writes
''' those choices back and adds bottom and right margins derived from fixed per-row totals, showing
''' a message box for each failed write. データ登録 reaches the rows only through the shared Ctrl_
''' arrays, so they must hold the form's controls at indices 1 to 4 before it runs.
''' </summary>
Module Module_余白設定共有
    ''' <summary>
    ''' Row headings whose text is the INI section name for each margin row; データ登録 reads indices 1
    ''' to 4, so the array needs at least five elements and index 0 is unused.
    ''' </summary>
    Public Ctrl_見出() As Label
    ''' <summary>
    ''' Top-margin text boxes, paired with Ctrl_見出 by index; their text must parse as a number when
    ''' saving.
    ''' </summary>
    Public Ctrl_上余白() As TextBox
    ''' <summary>
    ''' Left-margin text boxes, paired with Ctrl_見出 by index in the same way.
    ''' </summary>
    Public Ctrl_左余白() As TextBox

    ''' <summary>
    ''' Resets the third argument to 0 before every call to 余白設定読込 and reads only TOPMARGIN and
    ''' LEFTMARGIN for the rows; the BOTTOMMARGIN and RIGHTMARGIN values that データ登録 derives are not
    ''' loaded back.
    ''' </summary>
    Public Sub INIファイル読込()
        Dim w As Double
        Dim wStr1 As String
        Dim wStr2 As String
        Dim w_short As Short

        ' Each margin read passes the row label's text as the section and copies the variable back
        ' to the label after the call. A result of -1 or lower leaves the text box as it was;
        ' otherwise the box shows two decimals, so 1.5 becomes 1.50.
        With My.Forms.M余白設定
            wStr1 = .lbl_見出1.Text
            wStr2 = "TOPMARGIN"
            w_short = 0
            w = 余白設定読込(wStr1, wStr2, w_short)
            .lbl_見出1.Text = wStr1
            If w > -1 Then
                .txt_上余白1.Text = FormatNumber(w, 2, True, False)
            End If

            ' The variables swap roles here, but the section still goes first and the key second,
            ' as in the TOPMARGIN read.
            wStr2 = .lbl_見出1.Text
            wStr1 = "LEFTMARGIN"
            w_short = 0
            w = 余白設定読込(wStr2, wStr1, w_short)
            .lbl_見出1.Text = wStr2
            If w > -1 Then
                .txt_左余白1.Text = FormatNumber(w, 2, True, False)
            End If

            wStr1 = .lbl_見出2.Text
            wStr2 = "TOPMARGIN"
            w_short = 0
            w = 余白設定読込(wStr1, wStr2, w_short)
            .lbl_見出2.Text = wStr1
            If w > -1 Then
                .txt_上余白2.Text = FormatNumber(w, 2, True, False)
            End If

            wStr2 = .lbl_見出2.Text
            wStr1 = "LEFTMARGIN"
            w_short = 0
            w = 余白設定読込(wStr2, wStr1, w_short)
            .lbl_見出2.Text = wStr2
            If w > -1 Then
                .txt_左余白2.Text = FormatNumber(w, 2, True, False)
            End If

            wStr1 = .lbl_見出3.Text
            wStr2 = "TOPMARGIN"
            w_short = 0
            w = 余白設定読込(wStr1, wStr2, w_short)
            .lbl_見出3.Text = wStr1
            If w > -1 Then
                .txt_上余白3.Text = FormatNumber(w, 2, True, False)
            End If

            wStr2 = .lbl_見出3.Text
            wStr1 = "LEFTMARGIN"
            w_short = 0
            w = 余白設定読込(wStr2, wStr1, w_short)
            .lbl_見出3.Text = wStr2
            If w > -1 Then
                .txt_左余白3.Text = FormatNumber(w, 2, True, False)
            End If

            wStr1 = .lbl_見出4.Text
            wStr2 = "TOPMARGIN"
            w_short = 0
            w = 余白設定読込(wStr1, wStr2, w_short)
            .lbl_見出4.Text = wStr1
            If w > -1 Then
                .txt_上余白4.Text = FormatNumber(w, 2, True, False)
            End If

            wStr2 = .lbl_見出4.Text
            wStr1 = "LEFTMARGIN"
            w_short = 0
            w = 余白設定読込(wStr2, wStr1, w_short)
            .lbl_見出4.Text = wStr2
            If w > -1 Then
                .txt_左余白4.Text = FormatNumber(w, 2, True, False)
            End If

            wStr1 = "領収書"
            wStr2 = "SIZE"
            w_short = 0
            ' Only a stored 4 selects A4; any other result, including the 5 that データ登録 writes,
            ' selects A5.
            If 余白設定読込(wStr1, wStr2, w_short) = 4 Then
                .RBtn_領収書A4.Checked = True
            Else
                .RBtn_領収書A5.Checked = True
            End If

            wStr2 = "印刷様式"
            wStr1 = "PATTERN"
            w_short = 0
            w = 余白設定読込(wStr2, wStr1, w_short)
            ' 1 selects the data pattern, 2 the 施術 pattern, and anything else the standard
            ' pattern.
            If w = 1 Then
                .RBtn_データ様式.Checked = True
            ElseIf w = 2 Then
                .RBtn_施術様式.Checked = True
            Else
                .RBtn_標準様式.Checked = True
            End If

            wStr1 = "レセプト様式"
            wStr2 = "TYPE"
            w_short = 0
            ' Only 0 selects the old receipt layout; every other value selects the new one.
            If 余白設定読込(wStr1, wStr2, w_short) = 0 Then
                .RBtn_レセ旧様式.Checked = True
            Else
                .RBtn_レセ新様式.Checked = True
            End If

            wStr2 = "福送付書"
            wStr1 = "SIZE"
            w_short = 0
            ' Same rule as the receipt size: 4 gives A4 and anything else A5.
            If 余白設定読込(wStr2, wStr1, w_short) = 4 Then
                .RBtn_送付書A4.Checked = True
            Else
                .RBtn_送付書A5.Checked = True
            End If

            wStr1 = "委任欄"
            wStr2 = "NAME"
            w_short = 0
            ' Only 1 turns the 委任欄 option on; any other value turns it off.
            If 余白設定読込(wStr1, wStr2, w_short) = 1 Then
                .RBtn_委任欄する.Checked = True
            Else
                .RBtn_委任欄しない.Checked = True
            End If
        End With
    End Sub

    ''' <summary>
    ''' Margin rows are read through the Ctrl_ arrays, while the radio groups are read from the form
    ''' directly.
    ''' </summary>
    Public Sub データ登録()
        ' Per-row totals, set only at indices 1 to 4. Each bottom margin is Mongon minus the top
        ' margin, and each right margin is Saigai minus the left margin.
        Dim Mongon(4) As Decimal
        Dim Saigai(4) As Decimal
        Dim iLoop As Integer
        'マージン自動計算
        Mongon(1) = 2D : Saigai(1) = 2D
        Mongon(2) = 2D : Saigai(2) = 2D
        Mongon(3) = 1.5D : Saigai(3) = 1.5D
        Mongon(4) = 2D : Saigai(4) = 1.5D

        With My.Forms.M余白設定
            For iLoop = 1 To 4
                ' Top and left are stored with two decimals before bottom and right are derived.
                ' On row 3, a top of 0.50 gives 1.5 - 0.50 = 1.00 for BOTTOMMARGIN. Text that is
                ' not a number makes Parse throw, and nothing after that point is written.
                w_RC = WritePrivateProfileString(Ctrl_見出(iLoop).Text, "TOPMARGIN", Format(Double.Parse(Ctrl_上余白(iLoop).Text), "0.00"), 余白INI_Path)
                ' WritePrivateProfileString returns 0 on failure. The loop still goes on to the
                ' remaining keys and rows, so several messages can appear.
                If w_RC = 0 Then MessageBox.Show(Ctrl_見出(iLoop).Text & vbCrLf & "INIファイル書き込みに失敗しました。(TOPMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
                w_RC = WritePrivateProfileString(Ctrl_見出(iLoop).Text, "LEFTMARGIN", Format(Double.Parse(Ctrl_左余白(iLoop).Text), "0.00"), 余白INI_Path)
                If w_RC = 0 Then MessageBox.Show(Ctrl_見出(iLoop).Text & vbCrLf & "INIファイル書き込みに失敗しました。(LEFTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
                w_RC = WritePrivateProfileString(Ctrl_見出(iLoop).Text, "BOTTOMMARGIN", Format(Mongon(iLoop) - Decimal.Parse(Ctrl_上余白(iLoop).Text), "0.00"), 余白INI_Path)
                If w_RC = 0 Then MessageBox.Show(Ctrl_見出(iLoop).Text & vbCrLf & "INIファイル書き込みに失敗しました。(BOTTOMMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
                w_RC = WritePrivateProfileString(Ctrl_見出(iLoop).Text, "RIGHTMARGIN", Format(Saigai(iLoop) - Decimal.Parse(Ctrl_左余白(iLoop).Text), "0.00"), 余白INI_Path)
                If w_RC = 0 Then MessageBox.Show(Ctrl_見出(iLoop).Text & vbCrLf & "INIファイル書き込みに失敗しました。(RIGHTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Next

            ' Each block below sets w_RC in exactly one branch, so the single check after it
            ' covers whichever value was written.
            If .RBtn_領収書A4.Checked = True Then
                w_RC = WritePrivateProfileString("領収書", "SIZE", "4", 余白INI_Path)
            Else
                w_RC = WritePrivateProfileString("領収書", "SIZE", "5", 余白INI_Path)
            End If
            If w_RC = 0 Then MessageBox.Show("INIファイル書き込みに失敗しました。(領収書)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)

            If .RBtn_データ様式.Checked = True Then
                w_RC = WritePrivateProfileString("印刷様式", "PATTERN", "1", 余白INI_Path)
            ElseIf .RBtn_施術様式.Checked = True Then
                w_RC = WritePrivateProfileString("印刷様式", "PATTERN", "2", 余白INI_Path)
            Else
                ' 0 stands for the standard pattern; the loader treats any value other than 1 or 2
                ' the same way.
                w_RC = WritePrivateProfileString("印刷様式", "PATTERN", "0", 余白INI_Path)
            End If
            If w_RC = 0 Then MessageBox.Show("INIファイル書き込みに失敗しました。(印刷様式)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)

            If .RBtn_レセ旧様式.Checked = True Then
                w_RC = WritePrivateProfileString("レセプト様式", "TYPE", "0", 余白INI_Path)
            Else
                w_RC = WritePrivateProfileString("レセプト様式", "TYPE", "1", 余白INI_Path)
            End If
            If w_RC = 0 Then MessageBox.Show("INIファイル書き込みに失敗しました。(レセプト様式)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)

            If .RBtn_送付書A4.Checked = True Then
                w_RC = WritePrivateProfileString("福送付書", "SIZE", "4", 余白INI_Path)
            Else
                w_RC = WritePrivateProfileString("福送付書", "SIZE", "5", 余白INI_Path)
            End If
            If w_RC = 0 Then MessageBox.Show("INIファイル書き込みに失敗しました。(福送付書)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)

            If .RBtn_委任欄する.Checked = True Then
                w_RC = WritePrivateProfileString("委任欄", "NAME", "1", 余白INI_Path)
            Else
                w_RC = WritePrivateProfileString("委任欄", "NAME", "0", 余白INI_Path)
            End If
            If w_RC = 0 Then MessageBox.Show("INIファイル書き込みに失敗しました。(委任欄)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End With
    End Sub

End Module
