' Runs a modal sheet of two columns of text boxes, 施術者名0–8 and 略称0–8, and caps each box's text by
' its byte count in code page 932 (Shift_JIS). On first load the boxes go into the module arrays
' Ctrl_施術者名 and Ctrl_略称, so that Up and Down can move focus within a column by the digit at the
' end of each box's name. Enter moves to the next control in tab order, and Escape or Btn_ESC
' closes the sheet with Cancel.
Imports System.Text

Public Class 従事施術者Dialog
   ' Mono raises Load again when the hidden sheet is shown with ShowDialog; the setup runs once.
   Private Loaded As Boolean

   Private Sub 従事施術者Dialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Loaded Then Exit Sub
        Loaded = True

        ' This must run before any arrow key is handled, because TextBox_KeyDown reaches its
        ' neighbours only through these arrays.
        GetCtrlIndex()

        ''キーイベントの設定
        Dim CTL As Control
        ' Me.Controls lists only the form's direct children, so a text box placed inside a
        ' container gets none of these handlers.
        For Each CTL In Me.Controls
            If TypeOf (CTL) Is TextBox Then
                AddHandler CTL.Enter, AddressOf TextBox_Enter
                AddHandler CTL.KeyDown, AddressOf TextBox_KeyDown
                AddHandler CTL.TextChanged, AddressOf TextBox_TextChanged

            End If
        Next
    End Sub

    ' Under Mono the sheet, shown and hidden once at the start, comes up disabled the first time it is
    ' shown with ShowDialog: it enables itself whenever it is shown or hidden.
    Private Sub 従事施術者Dialog_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        Me.Enabled = True
    End Sub

    Private Sub 従事施術者Dialog_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        施術者名0.Focus()
    End Sub

    Private Sub 従事施術者Dialog_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

            Select Case e.KeyCode
                Case Keys.Enter
                    ' Focus wraps from the last control to the first, and SuppressKeyPress keeps
                    ' the Enter key from reaching the focused control.
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)  'NextFocus
                    e.SuppressKeyPress = True
                Case Keys.Escape
                    ' DialogResult hides the form (without disposing it), so the entered text stays
                    ' for the caller to read.
                    Me.DialogResult = DialogResult.Cancel
            End Select

    End Sub

    Private Sub GetCtrlIndex()
        ' ReDim makes new arrays of ten slots (0–9), so the module then refers to this form's
        ' boxes.
        ReDim Module_機関登録.Ctrl_施術者名(9), Module_機関登録.Ctrl_略称(9)

        Ctrl_施術者名(0) = 施術者名0
        Ctrl_施術者名(1) = 施術者名1
        Ctrl_施術者名(2) = 施術者名2
        Ctrl_施術者名(3) = 施術者名3
        Ctrl_施術者名(4) = 施術者名4
        Ctrl_施術者名(5) = 施術者名5
        Ctrl_施術者名(6) = 施術者名6
        Ctrl_施術者名(7) = 施術者名7
        Ctrl_施術者名(8) = 施術者名8

        Ctrl_略称(0) = 略称0
        Ctrl_略称(1) = 略称1
        Ctrl_略称(2) = 略称2
        Ctrl_略称(3) = 略称3
        Ctrl_略称(4) = 略称4
        Ctrl_略称(5) = 略称5
        Ctrl_略称(6) = 略称6
        Ctrl_略称(7) = 略称7
        Ctrl_略称(8) = 略称8


    End Sub

    Private Sub Btn_ESC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ESC.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub TextBox_Enter(ByVal Sender As Object, ByVal e As System.EventArgs)


        ' The type test is exact, so a control derived from TextBox is skipped.
        If Sender.GetType Is GetType(TextBox) Then
            Sender.SelectionStart = Sender.Text.Length
        End If

    End Sub

    Private Sub TextBox_TextChanged(ByVal Sender As Object, ByVal e As System.EventArgs)


        Dim n, l As Integer
        Dim Obj As Object = Sender.Name
        If (Obj = "略称0") OrElse _
        (Obj = "略称1") OrElse _
        (Obj = "略称2") OrElse _
        (Obj = "略称3") OrElse _
        (Obj = "略称4") OrElse _
        (Obj = "略称5") OrElse _
        (Obj = "略称6") OrElse _
        (Obj = "略称7") OrElse _
        (Obj = "略称8") OrElse _
        (Obj = "略称9") Then
            ' The limits are bytes, not characters: a full-width character takes 2 bytes, so an
            ' abbreviation holds 3 full-width or 6 half-width characters.
            l = 6
        Else
            l = 20
        End If
        n = Encoding.GetEncoding(932).GetByteCount(Sender.Text)
        If l < n Then
            Dim s As String = Sender.Text
            ' The last character is dropped until the text fits. For example, a 4th full-width
            ' character makes 8 bytes, and one drop brings it back to 6. Setting Text raises this
            ' event again, but the text then fits.
            Do While Encoding.GetEncoding(932).GetByteCount(s) > l
                s = s.Substring(0, s.Length - 1)
            Loop
            Sender.Text = s
            Sender.SelectionStart = s.Length
        End If
    End Sub

    Private Sub TextBox_KeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)


        ' The last character of the name is the row index, so "略称3" gives 3; only a single digit
        ' is read.
        Dim myIndex As Integer = Integer.Parse(Strings.Right(Sender.Name.ToString, 1))

        Select Case e.KeyCode
            Case Keys.Up
                e.Handled = True
                If myIndex < 1 Then Exit Sub

                ' The name without its digit chooses which column array to move in.
                Select Case Mid(Sender.Name, 1, Len(Sender.Name) - 1).ToString

                    Case "施術者名"
                        Ctrl_施術者名(myIndex - 1).Focus()

                    Case "略称"
                        Ctrl_略称(myIndex - 1).Focus()

                End Select

            Case Keys.Down
                e.Handled = True
                ' Row 8 is the last one Down can move to.
                If myIndex < 8 Then
                    Select Case Mid(Sender.Name, 1, Len(Sender.Name) - 1).ToString

                        Case "施術者名"
                            Ctrl_施術者名(myIndex + 1).Focus()

                        Case "略称"
                            Ctrl_略称(myIndex + 1).Focus()


                    End Select
                End If
        End Select
    End Sub

End Class
