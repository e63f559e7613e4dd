Public Class MainScreenTests
    <Fact>
    Sub StartReadsTheIniTheUserFileAndTheBoard()
        StartProgram()
        Run(Sub()
                With Forms.formMain
                    Assert.Equal("あいさつ", .Button01.Text)
                    Assert.Equal("おねがい", .Button05.Text)
                    Assert.Equal("", .Button06.Text)
                    Assert.Equal(Color.Black.ToArgb(), .Button01.ForeColor.ToArgb())
                    Assert.Contains("ユーザ名:default.ini / ボタン名:default.csv", .Text)
                    Assert.Equal("どうする？", .btnMenu.Text)
                End With
            End Sub)
        ' StartProgram deleted the memo folder, digimoji.ini and the user folder, so the start
        ' itself recreates them and points userIni at user/default.ini.
        Assert.True(Directory.Exists(Path.Combine(apppath, "memo")))
        Assert.True(File.Exists(Path.Combine(apppath, "digimoji.ini")))
        Assert.Equal(Path.Combine(dirUser, "default.ini"), userIni)
    End Sub

    <Fact>
    Sub ComposeAddsPhrasesGoesBackAndLocks()
        StartProgram()
        Run(Sub()
                With Forms.formMain
                    .Button05.PerformClick()
                    ' The board file holds this phrase as トイレに\eいきたい: the button shows \e as a
                    ' line break, and the sentence gets the phrase without it.
                    Assert.Equal("トイレに" & vbNewLine & "いきたい", .Button01.Text)
                    Assert.True(.btnBack.Enabled)
                    .Button01.PerformClick()
                    Assert.Equal("トイレにいきたい", .txbMain.Text)
                    .btnBack.PerformClick()
                    Assert.Equal("あいさつ", .Button01.Text)

                    ' A right-button press on Back toggles the lock, labelled ロック中; while locked
                    ' these three presses add いたい once, and Back leaves the category's phrases on
                    ' screen instead of the first screen.
                    Raise(.btnBack, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
                    Assert.Equal("ロック中", .btnBack.Text)
                    .Button02.PerformClick()
                    .Button01.PerformClick()
                    .Button01.PerformClick()
                    Assert.Equal("トイレにいきたいいたい", .txbMain.Text)
                    .btnBack.PerformClick()
                    Assert.Equal("いたい", .Button01.Text)

                    Raise(.btnBack, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
                    Assert.Equal("戻る", .btnBack.Text)
                    ' autoReload is module state that every case shares, so it is on only for this
                    ' press, which adds かゆい and returns to the first screen.
                    autoReload = True
                    .Button02.PerformClick()
                    autoReload = False
                    Assert.Equal("トイレにいきたいいたいかゆい", .txbMain.Text)
                    Assert.Equal("あいさつ", .Button01.Text)
                End With
            End Sub)
    End Sub

    <Fact>
    Sub SpeakSendsTheSentenceToSofTalkKeepsAMemoAndClears()
        StartProgram("[Base]" & vbNewLine & "autoMemo=True" & vbNewLine & "autoDel=True" & vbNewLine &
                     "[Softalk]" & vbNewLine & "volume=30" & vbNewLine & "speed=120" & vbNewLine & "voice=2" & vbNewLine)
        WaitFor(Function() Not Forms.formMain.backSoftalk.IsBusy)
        Run(Sub()
                Forms.formMain.txbMain.Text = "おはよう"
                ' A click on the sentence box speaks it; the box stays disabled until speaking
                ' ends, which the next wait relies on.
                Raise(Forms.formMain.txbMain, "OnClick", EventArgs.Empty)
            End Sub)
        WaitFor(Function() Forms.formMain.txbMain.Enabled)
        ' volume, speed and voice become /V, /S and /T; autoDel then clears the box while tempText
        ' keeps the sentence, and autoMemo appends ―sentence to memo.txt.
        WaitForSoftalk("speak /V:30/S:120/T:2/W:おはよう" & vbLf)
        Assert.Equal("", Run(Function() Forms.formMain.txbMain.Text))
        Assert.Equal("おはよう", tempText)
        Assert.Contains("―おはよう" & vbNewLine, File.ReadAllText(Path.Combine(apppath, "memo.txt")))
    End Sub

    <Fact>
    Sub CloseSavesTheSettingsAndTheNextStartReadsThem()
        StartProgram()
        Dim userFile As String = Path.Combine(dirUser, "たろう.ini")
        File.WriteAllText(userFile, "[Base]" & vbNewLine & "MenuText=よんで" & vbNewLine)
        Run(Sub()
                readUserIni(userFile)
                textSize = 20
                Forms.formMain.containerMain.SplitterDistance = 96
            End Sub)
        Run(Sub() Forms.formMain.Close())
        WaitForSoftalk("close" & vbLf)
        Assert.Contains("lastFile=" & userFile, File.ReadAllText(Path.Combine(apppath, "digimoji.ini")))
        ' The ini holds 20 for a distance of 96, and the next Show turns it back into 96, so the
        ' stored number is not the pixel distance.
        Assert.Contains("SplittreDistance=20", File.ReadAllText(userFile))
        Assert.Contains("FontSize=20", File.ReadAllText(userFile))
        ' Show reads lastFile from digimoji.ini, so たろう.ini is picked again instead of
        ' default.ini.
        Run(Sub() Forms.formMain.Show())
        Run(Sub()
                Assert.Equal(userFile, userIni)
                Assert.Equal("よんで", Forms.formMain.btnMenu.Text)
                Assert.Equal(20, Forms.formMain.txbMain.Font.Size)
                Assert.Equal(96, Forms.formMain.containerMain.SplitterDistance)
                Assert.Contains("ユーザ名:たろう.ini", Forms.formMain.Text)
            End Sub)
    End Sub

    <Fact>
    Sub ColoursOfTheUserFileShowOnTheFirstScreenAndTheMenu()
        ' Colours are stored as ARGB integers; the assertions pair each with the named colour it
        ' must become.
        StartProgram("[Color]" & vbNewLine & "1stFore=-16776961" & vbNewLine & "1stBack=-256" & vbNewLine &
                     "2ndFore=-65536" & vbNewLine & "2ndBack=-16711936" & vbNewLine &
                     "menuFore=-16744448" & vbNewLine & "menuBack=-5952982" & vbNewLine)
        Run(Sub()
                With Forms.formMain
                    Assert.Equal(Color.Blue.ToArgb(), .Button01.ForeColor.ToArgb())
                    Assert.Equal(Color.Yellow.ToArgb(), .Button01.BackColor.ToArgb())
                    .Button01.PerformClick()
                    Assert.Equal(Color.Red.ToArgb(), .Button01.ForeColor.ToArgb())
                    Assert.Equal(Color.Lime.ToArgb(), .Button01.BackColor.ToArgb())
                End With
            End Sub)
        OpenMenu()
        Run(Sub()
                Assert.Equal(Color.Green.ToArgb(), Forms.formMenu.btnMemo.ForeColor.ToArgb())
                Assert.Equal(Color.Brown.ToArgb(), Forms.formMenu.btnMemo.BackColor.ToArgb())
                ' menuFore and menuBack reach btnMemo, while btnClose keeps its own LightPink.
                Assert.Equal(Color.LightPink, Forms.formMenu.btnClose.BackColor)
            End Sub)
        CloseWith(Function() Forms.formMenu.btnClose)
    End Sub
End Class
