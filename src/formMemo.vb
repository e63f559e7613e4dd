Imports System.IO

''' <summary>
''' Memo viewer that shows a per-user CSV log newest-first, lets the user step through it with
''' buttons or a timer, and passes the clicked line's text to CallSoftalk.
''' </summary>
Public Class formMemo
    ''' <summary>
    ''' Row height follows the shared textSize, e.g. textSize 24 gives 24 × 2.5 / 1.2 = 50 pixels.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        lstMemo.ItemHeight = textSize * (2.5 / 1.2)
    End Sub
    Private Sub formMemo_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load
        ' Copies formMain's position and size so this window covers the main window exactly.
        With formMain
            Me.Left = .Left
            Me.Top = .Top
            Me.Height = .Height
            Me.Width = .Width
        End With
        ' Leaves the button pane three row heights wide, e.g. width 800 and textSize 12 give 800 -
        ' 75 = 725.
        containerMemo.SplitterDistance = Me.Width - 3 * textSize * (2.5 / 1.2) '左ペイン領域
        setMemoFont()
        '情報を読み込む
        readText()

        With TimerMemo
            ' An Interval of exactly 60 leaves the timer stopped; any other value starts the tick
            ' handler.
            If .Interval = 60 Then
                .Enabled = False
            Else
                .Enabled = True
            End If
        End With

    End Sub
    Private Sub readText()
        lstMemo.Items.Clear()
        Dim readCsv As String = Path.Combine(apppath, "memo", Path.GetFileNameWithoutExtension(userIni) & ".csv")
        ' A user with no log file gets an empty list.
        If Not File.Exists(readCsv) Then
            Exit Sub
        End If

        Try
            ' Encoding.Default reads the file in the system ANSI code page, not UTF-8.
            Dim sr As New System.IO.StreamReader(readCsv, System.Text.Encoding.Default)
            With lstMemo
                ' Each line becomes one item in file order, so after the reversal the file's last
                ' line is at the top.
                While sr.Peek() > -1
                    .Items.Add(sr.ReadLine)
                End While
                sr.Close()
                '表示を逆順にする
                ArrayList.Adapter(lstMemo.Items).Reverse()
                '最上段から始める
                .SelectedIndex = 0
            End With
        Catch ex As Exception
            MessageBox.Show("メモを読み込めませんでした。", _
                            "メモ読み込みエラー", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TimerMemo_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerMemo.Tick
        Call moveFocus("formMemo")
        ' nowFocusBtn steps 0, 1, 2, 3, 4, then back to 0; any value of 4 or more also resets to
        ' 0.
        If nowFocusBtn >= 4 Then
            nowFocusBtn = 0
        Else
            nowFocusBtn += 1
        End If
    End Sub

    Private Sub thisFormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) _
        Handles MyBase.FormClosing
        ' Runs on every close, whether from btnClose or the window's own close box.
        timerOnOff()
    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnTo5Up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTo5Up.Click
        ' With nothing selected, SelectedIndex is -1, so the offsets start from -1; for example,
        ' -6 is clamped to 0.
        lstMove(lstMemo.SelectedIndex - 5)
    End Sub

    Private Sub btnToUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToUp.Click
        lstMove(lstMemo.SelectedIndex - 1)
    End Sub

    Private Sub btnToDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToDown.Click
        lstMove(lstMemo.SelectedIndex + 1)
    End Sub

    Private Sub btnTo5Down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTo5Down.Click
        lstMove(lstMemo.SelectedIndex + 5)
    End Sub
    ''' <summary>
    ''' Shared by the four step buttons; any exception from setting the selection is swallowed.
    ''' </summary>
    Private Sub lstMove(ByVal toMove As Integer)
        Try
            With lstMemo
                ' Keeps button moves inside the list, e.g. 5 up from index 2 gives -3 and selects
                ' 0.
                If toMove < 0 Then
                    toMove = 0
                End If
                ' On an empty list this clamps to -1, which clears the selection instead of
                ' throwing.
                If toMove > .Items.Count - 1 Then
                    toMove = .Items.Count - 1
                End If
                .SelectedIndex = toMove
            End With
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lstMemo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstMemo.Click
        If lstMemo.SelectedItem Is Nothing OrElse lstMemo.SelectedItem.ToString = vbNullString Then
            Exit Sub
        End If
        Dim CUT As Integer
        Dim remData As String = lstMemo.SelectedItem.ToString
        CUT = remData.IndexOf(" ,")
        ' For example, "hello ,x" gives "hello", and a line with no separator, such as "hello", is
        ' used whole.
        If CUT < 0 Then CUT = remData.Length
        ' Only the text before the first " ," is spoken; the rest of the log line is not read.
        Dim tempstr As String = remData.Substring(0, CUT)

        ' The switches are joined with no spaces, e.g. volume 50, speed 100 and voice 1 give
        ' "/V:50/S:100/T:1/W:hello".
        Call CallSoftalk(Path.Combine(apppath, "temp.txt"), "/V:" & volume & "/S:" & speed & "/T:" & voice & "/W:" & tempstr)
    End Sub
End Class
