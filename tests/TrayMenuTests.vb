''' <summary>
''' Drives the main form's tray menu on the program's UI thread and checks what each item changes.
''' Items that open a modal dialog are clicked with Post, which leaves the test thread free to fill
''' in or answer that dialog. WaitFor then polls until userIni or a button's text shows that the
''' handler has finished, and only then do the asserts run. Test files go into dirData and dirUser,
''' the program's folders under the test output folder.
''' </summary>
Public Class TrayMenuTests
    <Fact>
    Sub OpenUserFileReloadsTheSettingsAndTheBoard()
        StartProgram()
        File.WriteAllText(Path.Combine(dirData, "food.csv"), "のみもの,みず,おちゃ" & vbNewLine)
        Dim userFile As String = Path.Combine(dirUser, "はなこ.ini")
        File.WriteAllText(userFile, "[Base]" & vbNewLine & "Name=food.csv" & vbNewLine & "MenuText=よんで" & vbNewLine & "FontSize=18" & vbNewLine)
        ' Post, not Run, because the click stays blocked inside the open-file dialog until
        ' ChooseFile presses Open.
        Post(Sub() Forms.formMain.menuUserOpen.PerformClick())
        ChooseFile("ユーザーデータを開く", userFile)
        ' The handler resumes after the dialog closes, so asserting right after ChooseFile could
        ' run too early; userIni changing shows that loading is done.
        WaitFor(Function() userIni = userFile)
        Run(Sub()
                With Forms.formMain
                    Assert.Equal("のみもの", .Button01.Text)
                    Assert.Equal("よんで", .btnMenu.Text)
                    Assert.Equal(18, .txbMain.Font.Size)
                    Assert.Contains("ユーザ名:はなこ.ini / ボタン名:food.csv", .Text)
                End With
                ' A start that follows without a close reads the same user file.
                readIni()
                Assert.Equal(userFile, userIni)
            End Sub)
    End Sub

    <Fact>
    Sub SaveUserFileAsCopiesItAndUsesTheCopy()
        StartProgram("[Base]" & vbNewLine & "MenuText=よんで" & vbNewLine)
        Dim copy As String = Path.Combine(dirUser, "copy.ini")
        Post(Sub() Forms.formMain.menuUserSave.PerformClick())
        ChooseFile("Save As", copy)
        WaitFor(Function() userIni = copy)
        Assert.Equal(File.ReadAllText(Path.Combine(dirUser, "default.ini")), File.ReadAllText(copy))
    End Sub

    <Fact>
    Sub OpenBoardDataCopiesItIntoDataAndAsksBeforeReplacing()
        StartProgram()
        Dim outside As String = Path.Combine(apppath, "food.csv")
        Dim inside As String = Path.Combine(dirData, "food.csv")
        File.WriteAllText(outside, "のみもの,みず" & vbNewLine)
        Post(Sub() Forms.formMain.menuButtonOpen.PerformClick())
        ChooseFile("ボタンデータのインポート", outside)
        ' No confirmation window is answered on this first import, and Button01 then shows the
        ' CSV's first field.
        WaitFor(Function() Forms.formMain.Button01.Text = "のみもの")
        Assert.Equal(File.ReadAllText(outside), File.ReadAllText(inside))
        Assert.Contains("Name=food.csv", File.ReadAllText(userIni))

        File.WriteAllText(outside, "くだもの,りんご" & vbNewLine)
        Post(Sub() Forms.formMain.menuButtonOpen.PerformClick())
        ChooseFile("ボタンデータのインポート", outside)
        ' Cancel must leave the board file in data unchanged.
        Answer("インポート前の確認", DialogResult.Cancel)
        WaitFor(Function() Window("インポート前の確認") Is Nothing)
        Assert.StartsWith("のみもの", File.ReadAllText(inside))

        Post(Sub() Forms.formMain.menuButtonOpen.PerformClick())
        ChooseFile("ボタンデータのインポート", outside)
        Answer("インポート前の確認", DialogResult.No)
        ' After No, an untitled message box appears and is closed with OK, and the file still
        ' holds the old board.
        Answer("", DialogResult.OK)
        WaitFor(Function() Window("") Is Nothing)
        Assert.StartsWith("のみもの", File.ReadAllText(inside))

        Post(Sub() Forms.formMain.menuButtonOpen.PerformClick())
        ChooseFile("ボタンデータのインポート", outside)
        ' Of the three answers tried, only Yes replaces the file and reloads the board.
        Answer("インポート前の確認", DialogResult.Yes)
        WaitFor(Function() Forms.formMain.Button01.Text = "くだもの")
        Assert.StartsWith("くだもの", File.ReadAllText(inside))
    End Sub

    <Fact>
    Sub PinOnTopToggles()
        StartProgram()
        Run(Sub()
                With Forms.formMain
                    ' Run is enough here because toggling opens no modal window, so each click
                    ' completes before its asserts run.
                    .menuformTop.PerformClick()
                    Assert.True(.TopMost)
                    Assert.True(.menuformTop.Checked)
                    .menuformTop.PerformClick()
                    Assert.False(.TopMost)
                    Assert.False(.menuformTop.Checked)
                End With
            End Sub)
    End Sub
End Class
