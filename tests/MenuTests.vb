''' <summary>
''' Checks formMenu and the screens it opens over formMain: the sentence buttons and their enabled
''' state, the memo file and the memo list, the user font size, and how the switch scan passes from
''' formMain to the menu, to the memo list and back. tick and FindFocused raise timer ticks by hand
''' and read which control has focus after each.
''' </summary>
Public Class MenuTests
    <Fact>
    Sub MenuButtonsWorkOnTheSentence()
        StartProgram()
        Run(Sub()
                Forms.formMain.txbMain.Text = "みずください"
                ' tempText is cleared so Undo starts disabled, since btnActive enables it only
                ' when tempText holds something.
                tempText = Nothing
            End Sub)
        OpenMenu()
        Run(Sub()
                With Forms.formMenu
                    Assert.True(.btnBackSpace.Enabled)
                    Assert.False(.btnUndo.Enabled)
                    .btnBackSpace.PerformClick()
                    Assert.Equal("みずくださ", Forms.formMain.txbMain.Text)
                    ' The memo goes to memo/default.csv, named after the user file default.ini, as
                    ' sentence, " ," and the time.
                    .btnMemo.PerformClick()
                    ' AllDel keeps the sentence in tempText before clearing it, and that is what
                    ' Undo puts back.
                    .btnAllDel.PerformClick()
                    Assert.Equal("", Forms.formMain.txbMain.Text)
                    Assert.False(.btnBackSpace.Enabled)
                    Assert.False(.btnAllDel.Enabled)
                    Assert.False(.btnMemo.Enabled)
                    Assert.True(.btnUndo.Enabled)
                    .btnUndo.PerformClick()
                    Assert.Equal("みずくださ", Forms.formMain.txbMain.Text)
                End With
            End Sub)
        CloseWith(Function() Forms.formMenu.btnClose)
        Dim memo As String = File.ReadAllLines(Path.Combine(apppath, "memo", "default.csv")).Single()
        Assert.Equal("みずくださ", memo.Substring(0, memo.IndexOf(" ,")))
        Assert.True(IsDate(memo.Substring(memo.IndexOf(" ,") + 2)))
        ' Closing the menu ends in a stop call to SofTalk.
        WaitForSoftalk("stop")
    End Sub

    <Fact>
    Sub MemoListShowsNewestFirstMovesAndSpeaks()
        StartProgram()
        Directory.CreateDirectory(Path.Combine(apppath, "memo"))
        ' The first line has no " ," and eight follow, so the list has nine rows shown newest
        ' first: row 0 is 文8 and row 8 is よびだし.
        File.WriteAllLines(Path.Combine(apppath, "memo", "default.csv"), {"よびだし"}.Concat(Enumerable.Range(1, 8).Select(Function(i) "文" & i & " ,2026/12/16")))
        OpenMenu()
        Press(Function() Forms.formMenu.btnOpenMemo)
        WaitFor(Function() Forms.formMemo.Visible)
        Run(Sub()
                With Forms.formMemo
                    Assert.Equal("文8 ,2026/12/16", .lstMemo.Items(0))
                    Assert.Equal(0, .lstMemo.SelectedIndex)
                    .btnToUp.PerformClick()
                    Assert.Equal(0, .lstMemo.SelectedIndex)
                    ' Five-row moves stop at the ends: 0 to 5, then 5 to 8 rather than 10; single
                    ' moves at either end leave the selection where it is.
                    .btnTo5Down.PerformClick()
                    Assert.Equal(5, .lstMemo.SelectedIndex)
                    .btnTo5Down.PerformClick()
                    Assert.Equal(8, .lstMemo.SelectedIndex)
                    .btnToDown.PerformClick()
                    Assert.Equal(8, .lstMemo.SelectedIndex)
                    ' A line with no " ," is spoken whole.
                    Raise(.lstMemo, "OnClick", EventArgs.Empty)
                    .btnToUp.PerformClick()
                    ' From row 8, up one gives 7 and up five gives 2, which is 文6; only the text
                    ' before " ," is spoken.
                    .btnTo5Up.PerformClick()
                    Assert.Equal(2, .lstMemo.SelectedIndex)
                    Raise(.lstMemo, "OnClick", EventArgs.Empty)
                End With
            End Sub)
        WaitForSoftalk("/W:よびだし" & vbLf)
        WaitForSoftalk("/W:文6" & vbLf)
        CloseWith(Function() Forms.formMemo.btnClose)
        CloseWith(Function() Forms.formMenu.btnClose)
    End Sub

    <Fact>
    Sub UserFontSizeReachesEveryScreen()
        StartProgram()
        OpenMenu()
        ' Each size is picked on formTextSize_User and must reach the main, menu and memo screens,
        ' the memo list not being open at the time.
        For Each size As KeyValuePair(Of String, Integer) In New Dictionary(Of String, Integer) From {{"btnLarge", 36}, {"btnMiddle", 24}, {"btnSmall", 12}}
            Press(Function() Forms.formMenu.btnFontSize)
            WaitFor(Function() Forms.formTextSize_User.Visible)
            CloseWith(Function() CType(Forms.formTextSize_User.Controls.Find(size.Key, True)(0), Button))
            Run(Sub()
                    Assert.Equal(size.Value, Forms.formMain.Button01.Font.Size)
                    Assert.Equal(size.Value, Forms.formMain.txbMain.Font.Size)
                    Assert.Equal(size.Value, Forms.formMenu.btnMemo.Font.Size)
                    Assert.Equal(size.Value, Forms.formMemo.lstMemo.Font.Size)
                End Sub)
        Next
        CloseWith(Function() Forms.formMenu.btnClose)
    End Sub

    ''' <summary>Ticks a scan timer count times and returns the name of the focused control after each tick.</summary>
    Private Function tick(ByVal screen As Func(Of Form), ByVal timer As Func(Of Timer), ByVal count As Integer) As String()
        ' Ticks are raised directly instead of waiting on the interval, so each step is taken once
        ' and in order.
        Return Run(Function() Enumerable.Range(1, count).Select(Function(i)
                                                                    Raise(timer(), "OnTick", EventArgs.Empty)
                                                                    Return FindFocused(screen()).Name
                                                                End Function).ToArray())
    End Function

    ''' <summary>
    ''' Searches depth-first through nested containers and returns the first focused control, or
    ''' Nothing when none has focus.
    ''' </summary>
    Private Function FindFocused(ByVal parent As Control) As Control
        For Each c As Control In parent.Controls
            If c.Focused Then Return c
            Dim inner As Control = FindFocused(c)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    <Fact>
    Sub ScanStepsThroughTheMainScreenTheMenuAndTheMemoList()
        StartProgram("[Base]" & vbNewLine & "timerInteval=5000" & vbNewLine)
        Assert.True(Run(Function() Forms.formMain.timerMain.Enabled))
        ' The main timer is stopped so only the raised ticks move focus.
        Run(Sub() Forms.formMain.timerMain.Enabled = False)
        Dim mainScreen As Func(Of Form) = Function() Forms.formMain
        Dim mainTimer As Func(Of Timer) = Function() Forms.formMain.timerMain
        ' The first screen cycles seven stops and wraps to btnMenu; once Button05 opens a
        ' category, btnBack joins the cycle before the phrases.
        Assert.Equal({"btnMenu", "txbMain", "Button01", "Button02", "Button03", "Button04", "Button05", "btnMenu", "txbMain"}, tick(mainScreen, mainTimer, 9))
        Run(Sub() Forms.formMain.Button05.PerformClick())
        Assert.Equal({"btnMenu", "txbMain", "btnBack", "Button01"}, tick(mainScreen, mainTimer, 4))

        ' With text in the sentence and in tempText every menu button is enabled, so each one can
        ' take focus in the scan.
        Run(Sub()
                Forms.formMain.txbMain.Text = "みず"
                tempText = "おちゃ"
            End Sub)
        OpenMenu()
        Assert.True(Run(Function() Forms.formMenu.timerMenu.Enabled))
        ' Seven buttons, then btnBackSpace again, as timerMenu_Tick counts nowFocusBtn from 0 to 6
        ' and wraps to 0.
        Assert.Equal({"btnBackSpace", "btnAllDel", "btnClose", "btnUndo", "btnMemo", "btnOpenMemo", "btnFontSize", "btnBackSpace"},
                     tick(Function() Forms.formMenu, Function() Forms.formMenu.timerMenu, 8))
        Press(Function() Forms.formMenu.btnOpenMemo)
        WaitFor(Function() Forms.formMemo.Visible)
        Assert.False(Run(Function() Forms.formMenu.timerMenu.Enabled))
        ' formMemo's scan goes on from where the menu's stood.
        Run(Sub() nowFocusBtn = 0)
        Assert.Equal({"btnTo5Up", "btnToUp", "btnToDown", "btnTo5Down", "btnClose", "btnTo5Up"},
                     tick(Function() Forms.formMemo, Function() Forms.formMemo.TimerMemo, 6))
        ' Closing the memo list restarts the menu's scan and stops formMain's again after
        ' timerOnOff had started it.
        CloseWith(Function() Forms.formMemo.btnClose)
        Run(Sub()
                Assert.True(Forms.formMenu.timerMenu.Enabled)
                Assert.False(Forms.formMemo.TimerMemo.Enabled)
                Assert.False(Forms.formMain.timerMain.Enabled)
            End Sub)
        ' The menu's FormClosing stops its timer, and timerOnOff hands the scan back to formMain.
        CloseWith(Function() Forms.formMenu.btnClose)
        Assert.False(Run(Function() Forms.formMenu.timerMenu.Enabled))
        Assert.True(Run(Function() Forms.formMain.timerMain.Enabled))

        ' Both 60 and 60000 turn the scan off: formMain's timer stops and the menu's interval
        ' becomes 60, which startScan reads as off.
        For Each off As String In {"60", "60000"}
            File.WriteAllText(userIni, "[Base]" & vbNewLine & "timerInteval=" & off & vbNewLine)
            Run(Sub() readUserIni(userIni))
            Assert.False(Run(Function() Forms.formMain.timerMain.Enabled))
            Assert.Equal(60, Run(Function() Forms.formMenu.timerMenu.Interval))
        Next
    End Sub
End Class
