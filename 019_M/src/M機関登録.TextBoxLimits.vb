' Keeps each named entry box within a byte limit counted in code page 932 (Shift_JIS), where
' full-width characters take two bytes and ASCII one, and releases the form's components on
' disposal. The handler picks the limit from the sender's Name, then trims characters from the end
' until the text fits.
Imports System.Text

Partial Public Class M機関登録
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。

#Region "TextBox共通処理"
    Private Sub TextBox_TextChanged(ByVal Sender As Object, ByVal e As System.EventArgs)

        Dim l文字数 As Integer
        Dim l現在の文字数 As Integer

        ' Sender is an Object, so Name, Text and SelectionStart are resolved late; a name matching
        ' no case leaves the limit at 0, so any text is cut to empty.
        Select Case Sender.Name

            Case "施術所名", "施術所カナ", "代理人名", "委任人名"
                l文字数 = 60

                '施術者名-----------------------------------------------------------------
            Case "施術者名", "施術者カナ", "往療施術者名1", "往療施術者名2", "金融機関名", _
                "支店名", "代理人_金融機関名", "代理人_支店名"
                l文字数 = 20

                '所在地---------------------------------------------------------
            Case "所在地", "代理人_住所", "委任人_住所"
                l文字数 = 80

                '口座名義人
            Case "口座名義人", "代理人_口座名義人"
                l文字数 = 50

                '口座名義人(カナ)
            Case "口座名義人カナ", "代理人_口座名義人カナ"
                l文字数 = 70

                '会員番号---------------------------------------------------------------
            Case "会員番号"
                l文字数 = 6
        End Select

        l現在の文字数 = Encoding.GetEncoding(932).GetByteCount(Sender.Text)

        If l文字数 < l現在の文字数 Then
            Dim s As String = Sender.Text
            Dim n As Integer = s.Length
            ' Example: 会員番号 holding "12345あ" is 7 bytes against 6, so n drops from 6 to 5, keeping
            ' "12345".
            Do While Encoding.GetEncoding(932).GetByteCount(s.Substring(0, n)) > l文字数
                n -= 1
            Loop
            Sender.Text = s.Substring(0, n)
            Sender.SelectionStart = l文字数
        End If

    End Sub
#End Region

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs even if releasing components throws, so the base form is still disposed.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
