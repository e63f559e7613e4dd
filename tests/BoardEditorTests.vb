''' <summary>
''' Checks the board editor from end to end: it picks rows, types into the phrase boxes, saves to a
''' new file, overwrites it, meets a locked file, opens the default board and starts a blank one,
''' comparing the file on disk and formMain's buttons after each step. Row 0 of the list holds the
''' other rows' names.
''' </summary>
Public Class BoardEditorTests
    ''' <summary>Shows row index of the list in the boxes, as a click on the list does.</summary>
    Private Sub choose(ByVal index As Integer)
        With Forms.formText
            .lstMenuText.SelectedIndex = index
            Raise(.lstMenuText, "OnClick", EventArgs.Empty)
        End With
    End Sub

    <Fact>
    Sub EditorLoadsEditsAndSavesTheBoardThatTheMainScreenShows()
        StartProgram()
        Post(Sub() Forms.formMain.menuFileEdit.PerformClick())
        WaitFor(Function() Forms.formText.Visible)
        Run(Sub()
                With Forms.formText
                    Assert.Equal(21, .lstMenuText.Items.Count)
                    Assert.Equal("おねがい", .lstMenuText.Items(5))
                    Assert.Equal("あいさつ", .txb01.Text)
                    choose(5)
                    Assert.Equal("トイレに\eいきたい", .txb01.Text)
                    ' A click below the list's lines selects nothing and keeps row 5 in the boxes.
                    choose(-1)
                    ' Row 5's sixth box keeps its edit when row 0 is shown, and row 0's sixth box
                    ' is the name of the sixth row.
                    .txb06.Text = "みずをください"
                    choose(0)
                    .txb06.Text = "あそび"
                    choose(5)
                    Assert.Equal("みずをください", .txb06.Text)
                End With
            End Sub)
        Dim edited As String = Path.Combine(dirData, "edited.csv")
        Post(Sub() Forms.formText.toolbtnSave.PerformClick())
        ChooseFile("Save As", edited)
        ' Once saved, the main screen shows the new board, so its Button06 takes the name typed
        ' into row 0.
        WaitFor(Function() Forms.formMain.Button06.Text = "あそび")
        Dim lines As String() = File.ReadAllLines(edited)
        Assert.Equal(20, lines.Length)
        Assert.All(lines, Sub(line) Assert.Equal(21, line.Split(","c).Length))
        Assert.Equal("おねがい,トイレに\eいきたい,テレビをつけて,まどをあけて,でんきをけして,,みずをください" & New String(","c, 14), lines(4))

        Run(Sub()
                Forms.formText.txb01.Text = "ちょっと"
                Forms.formText.toolbtnOverWrite.PerformClick()
            End Sub)
        ' Overwrite writes to the file of the last save without asking again.
        Assert.StartsWith("おねがい,ちょっと,", File.ReadAllLines(edited)(4))

        ' A board file that cannot be written is reported, and the main screen keeps its board.
        Using locked As New FileStream(edited, FileMode.Open, FileAccess.Read, FileShare.None)
            Run(Sub() Forms.formText.txb01.Text = "だめ")
            Post(Sub() Forms.formText.toolbtnOverWrite.PerformClick())
            Answer("ボタンデータ保存エラー", DialogResult.OK)
            WaitFor(Function() Window("ボタンデータ保存エラー") Is Nothing)
        End Using

        Post(Sub() Forms.formText.menuOpen.PerformClick())
        ChooseFile("ボタンデータを開く", Path.Combine(dirData, "default.csv"))
        ' Opening the default board drops the unsaved edit and shows row 0, whose sixth box is
        ' empty in that file.
        WaitFor(Function() Forms.formText.txb06.Text = "")
        Assert.Equal("あいさつ", Run(Function() Forms.formText.txb01.Text))

        Run(Sub()
                With Forms.formText
                    .menuNew.PerformClick()
                    Assert.Equal("", .txb01.Text)
                    Assert.Equal("", .lstMenuText.Items(1))
                End With
            End Sub)
        ' Overwrite with no file yet asks for one; cancelled, nothing is saved or reloaded.
        Post(Sub() Forms.formText.toolbtnOverWrite.PerformClick())
        WaitFor(Function() Window("Save As") IsNot Nothing)
        Run(Sub() Window("Save As").Controls.OfType(Of Button)().First(Function(b) b.Text = "Cancel").PerformClick())
        WaitFor(Function() Window("Save As") Is Nothing)
        Run(Sub() Forms.formText.Close())
        WaitFor(Function() Not Forms.formText.Visible)
        ' The main screen still holds the last board written, edited.csv with ちょっと, not the failed
        ' だめ, the reopened default or the blank board.
        Run(Sub()
                Forms.formMain.Button05.PerformClick()
                Assert.Equal("ちょっと", Forms.formMain.Button01.Text)
            End Sub)
    End Sub
End Class
