<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program in its output folder and reads what it leaves there.
''' </summary>
Friend Module Board
    ''' <summary>The program's default form instances (formMain, formMenu, ...).</summary>
    ReadOnly Property Forms As Global.デジタルコミュニケーションボード試作型.My.MyProject.MyForms
        Get
            Return Global.デジタルコミュニケーションボード試作型.My.MyProject.Forms
        End Get
    End Property

    ReadOnly Property SoftalkLog As String
        Get
            Return Path.Combine(apppath, "softalk", "softalk.log")
        End Get
    End Property

    ''' <summary>
    ''' Closes a running formMain, removes what earlier runs left, writes user/default.ini when
    ''' userText is given, and shows a new formMain, whose Load reads the files as at a start.
    ''' </summary>
    Sub StartProgram(Optional ByVal userText As String = Nothing)
        ' A failed test may leave modal screens open: close them, the topmost first.
        Do
            Dim screen As Form = Run(Function() Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible))
            If screen Is Nothing Then Exit Do
            Run(Sub() screen.Close())
            WaitFor(Function() Not screen.Visible AndAlso Not screen.Modal)
        Loop
        Run(Sub()
                If Forms.formMain.Visible Then Forms.formMain.Close() Else Forms.formMain.Dispose()
                For Each name As String In {"digimoji.ini", "memo.txt", Path.Combine("softalk", "softalk.log")}
                    File.Delete(Path.Combine(apppath, name))
                Next
                For Each folder As String In {dirUser, Path.Combine(apppath, "memo")}
                    If Directory.Exists(folder) Then Directory.Delete(folder, True)
                Next
                For Each csv As String In Directory.GetFiles(dirData)
                    If Path.GetFileName(csv) <> "default.csv" Then File.Delete(csv)
                Next
                If userText IsNot Nothing Then
                    Directory.CreateDirectory(dirUser)
                    File.WriteAllText(Path.Combine(dirUser, "default.ini"), userText)
                End If
                Forms.formMain.Show()
            End Sub)
    End Sub

    ''' <summary>Opens the menu screen from どうする？; it stays open until closed.</summary>
    Sub OpenMenu()
        Press(Function() Forms.formMain.btnMenu)
        WaitFor(Function() Forms.formMenu.Visible)
    End Sub

    ''' <summary>Presses a button on a modal screen and waits for that screen to close.</summary>
    Sub CloseWith(ByVal button As Func(Of Button))
        Dim screen As Form = Run(Function() button().FindForm())
        Run(Sub() button().PerformClick())
        WaitFor(Function() Not screen.Visible AndAlso Not screen.Modal)
    End Sub

    ''' <summary>Waits for the stand-in SofTalk to log a line that contains text.</summary>
    Sub WaitForSoftalk(ByVal text As String)
        WaitFor(Function() File.Exists(SoftalkLog) AndAlso File.ReadAllText(SoftalkLog).Contains(text))
    End Sub
End Module
