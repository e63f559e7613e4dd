''' <summary>
''' Runs the program's forms on one UI thread with a message loop, as the program does: the
''' default instances (formMain, formMenu, ...) belong to the thread that first uses them.
''' </summary>
Friend Module UI
    Private host As Control

    Private Sub start()
        If host IsNot Nothing Then Return
        ' Under the test host the startup folder is the host's own: the program's folder is the
        ' tests' output folder, which holds the program's files.
        apppath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar)
        dirData = Path.Combine(apppath, "data")
        dirUser = Path.Combine(apppath, "user")
        pathSoftalk = Path.Combine(apppath, "softalk", "SofTalk.exe")
        Environment.SetEnvironmentVariable("ALSA_CONFIG_PATH", Path.Combine(apppath, "alsa-null.conf"))
        Dim ready As New Threading.ManualResetEvent(False)
        Dim thread As New Threading.Thread(Sub()
                                               host = New Control()
                                               host.CreateControl()
                                               ready.Set()
                                               Application.Run()
                                           End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        ready.WaitOne()
    End Sub

    ''' <summary>Runs action on the UI thread and waits for it.</summary>
    Sub Run(ByVal action As Action)
        start()
        host.Invoke(action)
    End Sub

    Function Run(Of T)(ByVal action As Func(Of T)) As T
        start()
        Return CType(host.Invoke(action), T)
    End Function

    ''' <summary>Starts action on the UI thread without waiting, for code that opens a modal window.</summary>
    Sub Post(ByVal action As Action)
        start()
        host.BeginInvoke(Sub()
                             Try
                                 action()
                             Catch ex As Exception
                                 Console.WriteLine("POSTED ACTION FAILED: " & ex.ToString())
                             End Try
                         End Sub)
    End Sub

    ''' <summary>
    ''' Presses a button that opens a modal screen, once it can be pressed: its screen is enabled
    ''' again only after a modal screen over it has closed.
    ''' </summary>
    Sub Press(ByVal button As Func(Of Button))
        WaitFor(Function() button().CanSelect)
        Post(Sub() button().PerformClick())
    End Sub

    ''' <summary>Waits until condition, checked on the UI thread, holds.</summary>
    Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 10)
        Dim limit As Date = Now.AddSeconds(seconds)
        Do Until Run(condition)
            If Now > limit Then Throw New TimeoutException("condition not met: " & condition.Method.Name & " windows: " & Run(Function() String.Join(", ", Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).Select(Function(f) f.Text))))
            Threading.Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>The open window with this title, or Nothing.</summary>
    Function Window(ByVal title As String) As Form
        Return Run(Function() Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso f.Text = title))
    End Function

    ''' <summary>Waits for a modal window with this title and answers it with result.</summary>
    Sub Answer(ByVal title As String, ByVal result As DialogResult)
        WaitFor(Function() Window(title) IsNot Nothing)
        Run(Sub() Window(title).DialogResult = result)
    End Sub

    ''' <summary>
    ''' Waits for a file dialog with this title, types fileName as its file name and presses its
    ''' Open or Save button.
    ''' </summary>
    Sub ChooseFile(ByVal title As String, ByVal fileName As String)
        WaitFor(Function() Window(title) IsNot Nothing)
        Run(Sub()
                Dim controls As IEnumerable(Of Control) = Window(title).Controls.Cast(Of Control)()
                controls.OfType(Of ComboBox)().ElementAt(1).Text = fileName
                controls.OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
            End Sub)
    End Sub

    ''' <summary>Raises a protected On... event method, as a click, a mouse press or a tick would.</summary>
    Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub
End Module
