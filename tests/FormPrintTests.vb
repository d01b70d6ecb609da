Imports System.IO
Imports Xunit
Imports E_様式印刷

''' <summary>
''' 004_E E_様式印刷: the blank forms, from the start. Printing goes through the system's default
''' printer (PrinterSettings) and then the Crystal stand-in's XML, so it needs a printer queue.
''' </summary>
Public Class FormPrintTests

    ''' <summary>
    ''' Shows the form and pumps once, so each test starts from the state the form is in once it has
    ''' been shown.
    ''' </summary>
    Private Shared Function Start() As 様式印刷
        Dim f As New 様式印刷()
        f.Show()
        Pump()
        Return f
    End Function

    ''' <summary>
    ''' Only the form's direct CheckBox children are counted. Check boxes placed inside other
    ''' containers are not included.
    ''' </summary>
    Private Shared Function Checks(f As 様式印刷) As List(Of CheckBox)
        Return f.Controls.OfType(Of CheckBox)().ToList()
    End Function

    <Fact>
    Public Sub Start_CheckOnOff_往療内訳表StaysOffAfter202409()
        Using install As New TestInstall()
            Dim f = Start()
            Try
                ' At start the status label is empty and the 往療内訳表 box is disabled.
                Assert.Equal("", f.ToolStripStatusLabel.Text)
                Assert.False(f.Chk_往療内訳表.Enabled)
                ' Check-all ticks 16 boxes but leaves the disabled 往療内訳表 unticked. Ticked boxes
                ' turn MediumBlue and go back to ControlText when turned off.
                f.Btn_チェックON.PerformClick()
                Assert.Equal(16, Checks(f).Where(Function(c) c.Checked).Count())
                Assert.False(f.Chk_往療内訳表.Checked)
                Assert.Equal(Color.MediumBlue, f.Chk_総括表.ForeColor)
                f.Btn_チェックOFF.PerformClick()
                Assert.Equal(0, Checks(f).Where(Function(c) c.Checked).Count())
                Assert.Equal(SystemColors.ControlText, f.Chk_総括表.ForeColor)
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub PreviewAll_EachFormGetsItsBlankData()
        Using install As New TestInstall()
            Dim f = Start()
            Try
                ' 鍼灸 is chosen so the blank patient carries 施術種別 1.
                f.RBtn_鍼灸.Checked = True
                f.Btn_チェックON.PerformClick()
                Using catcher As New Answerer()
                    f.Btn_プレビュー.PerformClick()
                    Assert.Empty(catcher.Messages)
                    Dim r = catcher.Reports
                    ' With every box ticked, the preview yields 17 reports in this fixed order.
                    ' The asserts below pick reports by their index in this list.
                    Assert.Equal({"R施術録表面.rpt", "R施術録裏面.rpt", "Rレセプト.rpt", "R施術報告書.rpt", "R領収書.rpt", "R領収書明細書.rpt",
                                  "R状態記入書.rpt", "R集計表（総括表）.rpt", "R集計表（総括票１国連）.rpt", "R集計表（総括票２国連）.rpt",
                                  "R集計表（総括票２その他）.rpt", "R集計表（福祉医療）.rpt", "R集計表（福祉医療送付書）.rpt", "R集計表（日計表）.rpt",
                                  "Rデータ入力用シート.rpt", "Rデータ入力用シート裏面.rpt", "Rレセプト旧様式.rpt"}, r.Select(Function(x) x.FileName))
                    ' the blank patient 0000, of the chosen kind, with the clinic
                    Dim patient = r(0).Tables("tblレセプト患者").Rows.Cast(Of DataRow).Single()
                    ' The blank patient has ID "0000", the chosen 施術種別 1, and 印刷FLG 1.
                    Assert.Equal({"0000", "1", "1"}, {patient("患者ID").ToString, patient("施術種別").ToString, patient("印刷FLG").ToString})
                    Assert.Equal(1, r(3).Tables("tbl施術報告書").Rows.Count)
                    Assert.Equal(1, r(4).Tables("tbl領収書").Rows.Count)
                    ' the claim's own detail rows only for the claim
                    Assert.Equal(0, r(0).Tables("tblレセプト施術内容").Rows.Count)
                    Assert.Equal(1, r(2).Tables("tblレセプト施術内容").Rows.Count)
                    Assert.Equal(1, r(16).Tables("tblレセプト旧往療").Rows.Count)
                    Assert.Equal(1, r(2).Params("施術印字FLG/施術日"))
                    ' the summaries' blank rows, the rounding of the month from the INI (1: 切上)
                    Assert.Equal(30, r(7).Tables("tbl集計表").Rows.Count)
                    Assert.Equal(20, r(8).Tables("tbl集計表_支給申請書").Rows.Count)
                    Assert.Equal(30, r(13).Tables("tbl集計表_日計表").Rows.Count)
                    Assert.Equal("切上", r(4).Params("端数処理"))
                    ' データ入力用シート: November's calendar (2024/11/01 is a Friday: column 6)
                    Assert.Equal(1S, r(14).Tables("tblデータ入力用シート").Rows(0)(6))
                    Assert.Equal("11", r(15).Params("月度（月）").ToString)
                End Using
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Print_NothingChecked_BadCount_ThenTheCopies()
        Using install As New TestInstall()
            Dim f = Start()
            Try
                Using catcher As New Answerer()
                    ' One catcher records every message across all the attempts, in order. Preview
                    ' with nothing ticked is refused. A count of 0 passes the confirmation and is
                    ' then refused by the one-or-more rule. A blank count is also refused after
                    ' the confirmation.
                    f.Btn_プレビュー.PerformClick()
                    f.Chk_施術録表.Checked = True
                    f.印刷枚数.Text = "0"
                    f.Btn_印刷.PerformClick()
                    f.印刷枚数.Text = ""
                    f.Btn_印刷.PerformClick()
                    Assert.Equal({"入力エラー|[印刷物]を確認してください。", "印刷|印刷を開始しますが、よろしいですか？",
                                  "入力エラー|[印刷枚数]を確認してください。（1枚以上で指定）", "印刷|印刷を開始しますが、よろしいですか？",
                                  "入力エラー|[印刷枚数]を確認してください。"}, catcher.Messages)
                    ' No print folder exists, so none of the refused attempts wrote any output.
                    Assert.False(Directory.Exists(install.PrintFolder))

                    ' Two forms at 2 copies each are printed twice each, in form order. No report
                    ' goes through the preview path.
                    f.Chk_総括票1国保.Checked = True
                    f.印刷枚数.Text = "2"
                    f.Btn_印刷.PerformClick()
                    Assert.Empty(catcher.Reports)
                End Using
                Dim printed = install.Printed()
                Assert.Equal({"R施術録表面", "R施術録表面", "R集計表（総括票１国連）", "R集計表（総括票１国連）"}, printed.Select(Function(x) x.Attribute("Name").Value))
                ' [施術録(表面)] margins 1.00 cm = 567 twips
                Assert.Equal("567,567,567,567", printed(0).Element("PrintOptions").Attribute("Margins").Value)
            Finally
                f.Close()
            End Try
        End Using
    End Sub
End Class
