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
        WaitFor(Function() Forms.formMain.Button06.Text = "あそび")
        Dim lines As String() = File.ReadAllLines(edited)
        Assert.Equal(20, lines.Length)
        Assert.All(lines, Sub(line) Assert.Equal(21, line.Split(","c).Length))
        Assert.Equal("おねがい,トイレに\eいきたい,テレビをつけて,まどをあけて,でんきをけして,,みずをください" & New String(","c, 14), lines(4))

        Run(Sub()
                Forms.formText.txb01.Text = "ちょっと"
                Forms.formText.ToolStripButton1.PerformClick()
            End Sub)
        Assert.StartsWith("おねがい,ちょっと,", File.ReadAllLines(edited)(4))

        Post(Sub() Forms.formText.menuOpen.PerformClick())
        ChooseFile("ボタンデータを開く", Path.Combine(dirData, "default.csv"))
        WaitFor(Function() Forms.formText.txb06.Text = "")
        Assert.Equal("あいさつ", Run(Function() Forms.formText.txb01.Text))

        Run(Sub()
                With Forms.formText
                    .menuNew.PerformClick()
                    Assert.Equal("", .txb01.Text)
                    Assert.Equal("", .lstMenuText.Items(1))
                    .Close()
                End With
            End Sub)
        WaitFor(Function() Not Forms.formText.Visible)
    End Sub
End Class
