''' <summary>
''' Checks formAdminSet: it must show the user ini, apply changes to formMain and the shared
''' settings and write them, refuse an empty scan interval, take a size from the sample screen and a
''' colour from the dialog, and leave the file untouched on Cancel.
''' </summary>
Public Class SettingsTests
    <Fact>
    Sub SettingsShowTheUserFileAndApplyWritesAndReloadsThem()
        StartProgram("[Base]" & vbNewLine & "autoMemo=True" & vbNewLine & "timerInteval=5000" & vbNewLine &
                     "[Softalk]" & vbNewLine & "volume=40" & vbNewLine & "speed=150" & vbNewLine & "voice=3" & vbNewLine)
        Post(Sub() Forms.formMain.menuSetting.PerformClick())
        WaitFor(Function() Forms.formAdminSet.Visible)
        Run(Sub()
                With Forms.formAdminSet
                    Assert.True(.checkTalkMemo.Checked)
                    Assert.False(.checkAutoDel.Checked)
                    ' timerInteval is in milliseconds and the box in seconds: 5000 shows as 5, and
                    ' 3 applies as 3000.
                    Assert.Equal(5D, .nudInterval.Value)
                    Assert.Equal(40D, .numVolume.Value)
                    Assert.Equal(150D, .numSpeed.Value)
                    ' voice=3 shows as man02, and choosing woman02 below is saved as voice 1.
                    Assert.True(.man02.Checked)
                    Assert.Equal("どうする？", .txbMenu.Text)
                    .numFontSize.Value = 22
                    .txbMenu.Text = "よんで"
                    .checkAutoDel.Checked = True
                    .btnSample01.ForeColor = Color.Blue
                    .numVolume.Value = 45
                    .woman02.Checked = True
                    .nudInterval.Value = 3
                    .btnApply.PerformClick()
                End With
                Assert.Equal(22, Forms.formMain.txbMain.Font.Size)
                Assert.Equal("よんで", Forms.formMain.btnMenu.Text)
                Assert.Equal(Color.Blue.ToArgb(), Forms.formMain.Button01.ForeColor.ToArgb())
                Assert.True(autoDel)
                Assert.Equal(45, volume)
                Assert.Equal(1, voice)
                Assert.Equal(3000, Forms.formMain.timerMain.Interval)
                ' With auto-scan on, autoReload is on after Apply.
                Assert.True(autoReload)
                ' With auto-scan off (60) the user's choice of auto-reload is kept.
                Forms.formAdminSet.nudInterval.Value = 60
                Forms.formAdminSet.checkAutoReload.Checked = False
                Forms.formAdminSet.btnApply.PerformClick()
                Assert.False(autoReload)
                Assert.False(Forms.formMain.timerMain.Enabled)
            End Sub)
        Dim written As String = File.ReadAllText(userIni)
        Assert.Contains("MenuText=よんで", written)
        Assert.Contains("autoReload=False", written)

        ' An interval of 0 is refused on OK with a message; the file stays as it was and the
        ' settings stay open.
        Post(Sub()
                 Forms.formAdminSet.nudInterval.Value = 0
                 Forms.formAdminSet.btnOK.PerformClick()
             End Sub)
        Answer("自動文字送りの数字が未入力", DialogResult.OK)
        WaitFor(Function() Window("自動文字送りの数字が未入力") Is Nothing)
        Assert.Equal(written, File.ReadAllText(userIni))
        Assert.True(Run(Function() Forms.formAdminSet.Visible))

        Press(Function() Forms.formAdminSet.btnTextSizeSample)
        WaitFor(Function() Forms.formTextSize_Admin.Visible)
        ' Picking 30 on the text size screen puts 30 into numFontSize.
        CloseWith(Function() Forms.formTextSize_Admin.btn30)
        Assert.Equal(30D, Run(Function() Forms.formAdminSet.numFontSize.Value))

        Run(Sub() Forms.formAdminSet.tabMe.SelectedTab = Forms.formAdminSet.tabColor)
        Press(Function() Forms.formAdminSet.btnBColor02)
        WaitFor(Function() Window("Color") IsNot Nothing)
        Run(Sub()
                ' The dialog uses formMain's colorDialog, so the colour is set there before OK.
                Forms.formMain.colorDialog.Color = Color.Red
                Window("Color").Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
            End Sub)
        ' Only sample 2's background takes the colour; sample 1 keeps its Blue text and its
        ' background.
        WaitFor(Function() Forms.formAdminSet.btnSample02.BackColor = Color.Red)
        Run(Sub()
                Assert.Equal(Color.Blue.ToArgb(), Forms.formAdminSet.btnSample01.ForeColor.ToArgb())
                Assert.NotEqual(Color.Red.ToArgb(), Forms.formAdminSet.btnSample01.BackColor.ToArgb())
            End Sub)
        ' Cancel writes nothing, so the font size 30 and the red background never reach the file.
        CloseWith(Function() Forms.formAdminSet.btnCancel)
        Assert.Equal(written, File.ReadAllText(userIni))
    End Sub
End Class
