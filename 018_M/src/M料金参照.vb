' Fee-reference form whose load handler groups its fee text boxes and period labels into parallel
' arrays. Each fee group has a regular and a 労 counterpart at the same positions. Every text box
' that Module_ALL.GetAllControls returns gets shared focus and numeric-input handlers. Each box
' gets a tab position and a Tag holding its array index, and the Japanese era calendar is set on
' CI_jaJP. The arrays and handlers exist only after Load has run, so any code that reads the
' arrays relies on that order.
Partial Public Class M料金参照
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These boxes are fields so the load handler can place them in the Ctrl_ arrays by position;
    ''' their array index becomes their Tag.
    ''' </summary>
    Public WithEvents txt_M労施術3 As System.Windows.Forms.TextBox
    Public WithEvents txt_M労施術31 As System.Windows.Forms.TextBox
    Public WithEvents txt_M労施術4 As System.Windows.Forms.TextBox
    Public WithEvents txt_M労施術5 As System.Windows.Forms.TextBox
    Public WithEvents txt_H施術5 As System.Windows.Forms.TextBox
    Public WithEvents txt_H施術4 As System.Windows.Forms.TextBox
    Public WithEvents txt_H施術3 As System.Windows.Forms.TextBox
    Public WithEvents txt_H施術2 As System.Windows.Forms.TextBox
    Public WithEvents txt_H施術1 As System.Windows.Forms.TextBox
    Public WithEvents txt_H施術10 As System.Windows.Forms.TextBox
    Public WithEvents txt_H施術9 As System.Windows.Forms.TextBox
    Public WithEvents txt_H施術8 As System.Windows.Forms.TextBox
    Public WithEvents txt_H施術7 As System.Windows.Forms.TextBox
    Public WithEvents txt_H施術6 As System.Windows.Forms.TextBox
    Public WithEvents txt_H施術11 As System.Windows.Forms.TextBox
    Public WithEvents txt_H施術0 As System.Windows.Forms.TextBox
    Public WithEvents txt_H施術12 As System.Windows.Forms.TextBox
    Public WithEvents txt_H労施術5 As System.Windows.Forms.TextBox
    Public WithEvents txt_H労施術4 As System.Windows.Forms.TextBox
    Public WithEvents txt_H労施術3 As System.Windows.Forms.TextBox
    Public WithEvents txt_H労施術2 As System.Windows.Forms.TextBox
    Public WithEvents txt_H労施術1 As System.Windows.Forms.TextBox
    Public WithEvents txt_H労施術10 As System.Windows.Forms.TextBox
    Public WithEvents txt_H労施術9 As System.Windows.Forms.TextBox
    Public WithEvents txt_H労施術8 As System.Windows.Forms.TextBox
    Public WithEvents txt_H労施術7 As System.Windows.Forms.TextBox
    Public WithEvents txt_H労施術6 As System.Windows.Forms.TextBox
    Public WithEvents txt_H労施術12 As System.Windows.Forms.TextBox
    Public WithEvents txt_H労施術11 As System.Windows.Forms.TextBox
    Public WithEvents txt_H労施術0 As System.Windows.Forms.TextBox
    Public WithEvents txt_往療2 As System.Windows.Forms.TextBox
    Public WithEvents txt_労往療2 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Builds the control arrays first, then wires events, then assigns tab order and tags, and
    ''' finally sets the calendar.
    ''' </summary>
    Private Sub M料金参照_Frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Showing the form and pumping the message queue lets it paint before the control setup
        ' below runs.
        Me.Show()
        Application.DoEvents()

        ' Holds 33 boxes at indexes 0 to 32; Ctrl_M労施術 must have at least as many, because the M
        ' loop indexes it with the same counter.
        Ctrl_M施術 = New TextBox() {txt_M施術0, txt_M施術1, txt_M施術2, txt_M施術3, txt_M施術4,
                                   txt_M施術5, txt_M施術6, txt_M施術7, txt_M施術8, txt_M施術9,
                                   txt_M施術10, txt_M施術11, txt_M施術12, txt_M施術13, txt_M施術14,
                                   txt_M施術15, txt_M施術16, txt_M施術17, txt_M施術18, txt_M施術19,
                                   txt_M施術20, txt_M施術21, txt_M施術22, txt_M施術23, txt_M施術24,
                                   txt_M施術25, txt_M施術26, txt_M施術27, txt_M施術28, txt_M施術29,
                                   txt_M施術30, txt_M施術31, txt_M施術32}
        Ctrl_M労施術 = New TextBox() {txt_M労施術0, txt_M労施術1, txt_M労施術2, txt_M労施術3, txt_M労施術4,
                                   txt_M労施術5, txt_M労施術6, txt_M労施術7, txt_M労施術8, txt_M労施術9,
                                   txt_M労施術10, txt_M労施術11, txt_M労施術12, txt_M労施術13, txt_M労施術14,
                                   txt_M労施術15, txt_M労施術16, txt_M労施術17, txt_M労施術18, txt_M労施術19,
                                   txt_M労施術20, txt_M労施術21, txt_M労施術22, txt_M労施術23, txt_M労施術24,
                                   txt_M労施術25, txt_M労施術26, txt_M労施術27, txt_M労施術28, txt_M労施術29,
                                   txt_M労施術30, txt_M労施術31, txt_M労施術32}
        ' Holds 13 boxes; Ctrl_H労施術 is read at the same indexes in the H loop, so the two arrays
        ' must stay aligned.
        Ctrl_H施術 = New TextBox() {txt_H施術0, txt_H施術1, txt_H施術2, txt_H施術3, txt_H施術4,
                                   txt_H施術5, txt_H施術6, txt_H施術7, txt_H施術8, txt_H施術9,
                                  txt_H施術10, txt_H施術11, txt_H施術12}
        Ctrl_H労施術 = New TextBox() {txt_H労施術0, txt_H労施術1, txt_H労施術2, txt_H労施術3, txt_H労施術4,
                                   txt_H労施術5, txt_H労施術6, txt_H労施術7, txt_H労施術8, txt_H労施術9,
                                  txt_H労施術10, txt_H労施術11, txt_H労施術12}
        Ctrl_O開始 = New Label() {lbl_開始0, lbl_開始1}
        Ctrl_O終了 = New Label() {lbl_終了0, lbl_終了1}
        ' Holds three fee boxes; Ctrl_O労料金 also holds three and is read at the same indexes in the
        ' O loop.
        Ctrl_O料金 = New TextBox() {txt_往療0, txt_往療1, txt_往療2}
        Ctrl_O労開始 = New Label() {lbl_労開始0, lbl_労開始1}
        Ctrl_O労終了 = New Label() {lbl_労終了0, lbl_労終了1}
        Ctrl_O労料金 = New TextBox() {txt_労往療0, txt_労往療1, txt_労往療2}

        Dim ctrl As Control
        ' Each TextBox that GetAllControls returns gets five handlers, two of them on Enter, which
        ' fire in the order they were added; the handlers are added each time Load runs.
        For Each ctrl In Module_ALL.GetAllControls(Me)
            If TypeOf ctrl Is TextBox Then ' TextBoxについて処理
                AddHandler ctrl.Enter, AddressOf TextBox_Enter
                AddHandler ctrl.Leave, AddressOf TextBox_Leave
                AddHandler ctrl.KeyPress, AddressOf TextBox数値_KeyPress
                AddHandler ctrl.Enter, AddressOf TextBox数値_Enter
                AddHandler ctrl.Validated, AddressOf TextBox数値_Validated

            End If
        Next ctrl

        ' This counter carries across all three loops. In the H loop, H boxes get tab indexes 1 to
        ' 13 and 労 boxes get 14 to 26, since they are offset by the array length of 13. The
        ' counter ends at 14, which is where the M loop starts.
        Dim li_OrderIndex As Integer = 1

        ' 施術コントロール配列にallカラムをセットする
        For piLoop1 = 0 To Ctrl_H施術.Length - 1

            Ctrl_H施術(piLoop1).TabIndex = li_OrderIndex 'コントロールのインデックスを作成
            ' The paired 労 box sits one array length after its regular partner, so tabbing goes
            ' through every regular box before any 労 box.
            Ctrl_H労施術(piLoop1).TabIndex = li_OrderIndex + Ctrl_H施術.Length 'コントロールのインデックスを作成
            ' The counter advances only once per pair, so each loop moves it forward by the length
            ' of the regular array alone.
            li_OrderIndex += 1
            ' The Tag stores the array position, and both boxes in a pair share it, so one value
            ' identifies the column in either array.
            Ctrl_H施術(piLoop1).Tag = piLoop1
            Ctrl_H労施術(piLoop1).Tag = piLoop1

        Next

        ' 施術コントロール配列にallカラムをセットする
        For piLoop1 = 0 To Ctrl_M施術.Length - 1

            Ctrl_M施術(piLoop1).TabIndex = li_OrderIndex 'コントロールのインデックスを作成
            Ctrl_M労施術(piLoop1).TabIndex = li_OrderIndex + Ctrl_M施術.Length 'コントロールのインデックスを作成
            li_OrderIndex += 1
            Ctrl_M施術(piLoop1).Tag = piLoop1
            Ctrl_M労施術(piLoop1).Tag = piLoop1

        Next

        ' 往療コントロール配列にallカラムをセットする
        For piLoop1 = 0 To Ctrl_O料金.Length - 1

            ' The same pairing scheme applies to the three visit-fee boxes, with the 労 boxes
            ' offset by 3.
            Ctrl_O料金(piLoop1).TabIndex = li_OrderIndex 'コントロールのインデックスを作成
            Ctrl_O労料金(piLoop1).TabIndex = li_OrderIndex + Ctrl_O料金.Length 'コントロールのインデックスを作成
            li_OrderIndex += 1
            Ctrl_O料金(piLoop1).Tag = piLoop1
            Ctrl_O労料金(piLoop1).Tag = piLoop1

        Next

        ' 日本の文化(カレンダー)をインスタンス化して和暦を使用する
        CI_jaJP.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar()

    End Sub


End Class
