' Shows a Crystal Reports viewer in a fixed 1000×720 window and renames the viewer's internal page
' tab after the current report when the form loads. It offers two ways to print: the viewer's own
' print dialog, or a confirmed direct print of the viewer's report source to the system default
' printer.
Imports System.Drawing.Printing

Public Class Preview_Frm
    Private Sub Preview_Frm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Size = New Size(1000, 720)
        Btn_閉じる.Location = New Point(835, Btn_印刷.Location.Y)

        Dim p As Object
        Dim li_s As Object

        '印刷プレビューコントロールの数分ループ
        For Each p In CrystalReportViewer.Controls
            '「PageView」が見つかるまで
            If p.GetType.Name = "PageView" Then
                'タブコントロールが見つかるまでループ
                For Each li_s In p.Controls
                    If li_s.GetType.Name = "TabControl" Then
                        ' Inner controls are matched by runtime type name, so the caption becomes
                        ' CRレポート名 only if a PageView holding a TabControl exists; otherwise the
                        ' tab keeps its text.
                        CType(li_s, TabControl).TabPages(0).Text = CRレポート名
                    End If
                Next
            End If
        Next
    End Sub

    Private Sub Btn_閉じる_Click(sender As Object, e As EventArgs) Handles Btn_閉じる.Click
        Me.Close()
    End Sub

    Private Sub Btn_設定印刷_Click(sender As Object, e As EventArgs) Handles Btn_設定印刷.Click
        CrystalReportViewer.PrintReport()
    End Sub

    Private Sub Btn_印刷_Click(sender As Object, e As EventArgs) Handles Btn_印刷.Click
        If MessageBox.Show("印刷を開始しますが、よろしいですか？", "印刷",
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Dim re As Object = CrystalReportViewer.ReportSource

        ' A new PrintDocument carries the system default printer and paper source, which are
        ' copied onto the report before printing one uncollated copy with page range 0 to 0.
        Dim pd As PrintDocument = New PrintDocument
        '現在の設定で通常使うプリンタを指定。
        re.PrintOptions.PrinterName = pd.PrinterSettings.PrinterName
        re.PrintOptions.PaperSource = pd.PrinterSettings.DefaultPageSettings.PaperSource.RawKind
        re.PrintToPrinter(1, False, 0, 0)

        re = Nothing
    End Sub
End Class
