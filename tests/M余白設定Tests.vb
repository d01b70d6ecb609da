Imports System.IO
Imports Xunit
Imports M_余白設定

''' <summary>017_M M_余白設定: the margins and print options of 余白設定.INI, shown and saved.</summary>
Public Class M余白設定Tests
    ''' <summary>
    ''' Shown shows the project's default instance and pumps its posted messages. Closing that
    ''' default instance disposes it, so each later call gets a new form, which loads the INI again.
    ''' </summary>
    Private Shared Function OpenForm() As M余白設定
        Return Shown(M_余白設定.My.MyProject.Forms.M余白設定)
    End Function

    <Fact>
    Public Sub Load_ShowsTheIniValues()
        ' The INI values are written before OpenForm because the form reads them while it loads.
        Using install As New TestInstall()
            install.WriteIni("余白設定.INI", "総括表", "LEFTMARGIN", "0.5")
            install.WriteIni("余白設定.INI", "委任欄", "NAME", "1")
            install.WriteIni("余白設定.INI", "印刷様式", "PATTERN", "2")
            Dim f = OpenForm()
            Try
                Assert.Equal("総括表", f.lbl_見出4.Text)
                ' The 0.5 written at the top shows as 0.50, so the form displays margins with two
                ' decimals.
                Assert.Equal("0.50", f.txt_左余白4.Text)
                Assert.Equal("0.75", f.txt_上余白3.Text)
                Assert.True(f.RBtn_委任欄する.Checked)
                Assert.True(f.RBtn_施術様式.Checked)
                Assert.True(f.RBtn_領収書A5.Checked)
            Finally
                ' Closing in Finally means a failed assert still disposes the default instance, so
                ' the next OpenForm starts from a new form.
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub F12_SavesMarginsAndOptions_AndReopeningShowsThem()
        Using install As New TestInstall()
            Dim f = OpenForm()
            f.txt_上余白1.Text = "1.5"
            f.txt_左余白4.Text = "0.25"
            f.RBtn_領収書A4.Checked = True
            f.RBtn_レセ旧様式.Checked = True
            ' Replies are used in order. Yes answers the 保存 question and OK answers the 余白設定
            ' completion box, so the captions show that the form asks first and confirms after.
            Using answers As New Answerer(DialogResult.Yes, DialogResult.OK)
                f.Btn_F12.PerformClick()
                Assert.Equal({"保存", "余白設定"}, answers.Captions)
            End Using
            Assert.False(f.Visible)

            Dim ini As String = install.ReadIni("余白設定.INI")
            ' 1.5 is written back as 1.50. The untouched LEFTMARGIN and BOTTOMMARGIN of the same
            ' section are written too, each with two decimals.
            Assert.Contains("[施術録(表面)]" & vbLf & "TOPMARGIN=1.50" & vbLf & "LEFTMARGIN=1.00" & vbLf & "BOTTOMMARGIN=0.50", ini)
            Assert.Contains("RIGHTMARGIN=1.25", ini)
            Assert.Contains("[領収書]" & vbLf & "SIZE=4", ini)

            ' This is a new instance, so what it shows comes from the file just saved rather than
            ' from the closed form.
            f = OpenForm()
            Try
                Assert.Equal("1.50", f.txt_上余白1.Text)
                Assert.Equal("0.25", f.txt_左余白4.Text)
                Assert.True(f.RBtn_領収書A4.Checked)
                Assert.True(f.RBtn_レセ旧様式.Checked)
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub F12_RefusesTextAndMarginsPastThePage()
        Using install As New TestInstall()
            Dim iniFile As String = Path.Combine(install.Root, "Exe", "余白設定.INI")
            Dim before As String = File.ReadAllText(iniFile)
            Dim f = OpenForm()
            Try
                ' abc is not a number, while 1.6 is a number past what the page allows. Both must
                ' be refused with one 入力エラー box answered OK, and focus must go back to the field.
                For Each bad In {"abc", "1.6"}
                    f.txt_左余白4.Text = bad
                    Using answers As New Answerer(DialogResult.OK)
                        f.Btn_F12.PerformClick()
                        Assert.Equal({"入力エラー"}, answers.Captions)
                    End Using
                    Assert.Same(f.txt_左余白4, f.ActiveControl)
                Next
                ' After both refusals the file still matches the text read before the form opened.
                Assert.Equal(before, File.ReadAllText(iniFile))
            Finally
                f.Close()
            End Try
        End Using
    End Sub
End Class
