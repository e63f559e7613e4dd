Imports System.IO

Public Class formMenu
    Private Sub formMenu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With formMain
            Me.Top = .Top
            Me.Left = .Left
            Me.Height = .Height
            Me.Width = .Width
        End With
        startScan()
    End Sub

    ''' <summary>
    ''' The scan starts at btnBackSpace. An interval of 60 means auto-scan is off.
    ''' </summary>
    Private Sub startScan()
        nowFocusBtn = 0
        With timerMenu
            If .Interval = 60 Then
                .Enabled = False
            Else
                .Enabled = True
            End If
        End With
    End Sub

    ''' <summary>
    ''' Refreshes which buttons can be pressed for the sentence in formMain.txbMain.
    ''' </summary>
    Public Sub btnActive()
        btnUndo.Enabled = (tempText <> Nothing)
        With formMain.txbMain
            btnBackSpace.Enabled = (.Text <> Nothing)
            btnAllDel.Enabled = (.Text <> Nothing)
            btnMemo.Enabled = (.Text <> Nothing)
        End With
    End Sub

    Private Sub timerMenu_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerMenu.Tick
        Call moveFocus("formMenu")
        If nowFocusBtn >= 6 Then
            nowFocusBtn = 0
        Else
            nowFocusBtn += 1
        End If
    End Sub

    Private Sub thisFormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) _
        Handles MyBase.FormClosing
        timerMenu.Enabled = False
        timerOnOff()
    End Sub

    Private Sub btnBackSpace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackSpace.Click
        With formMain.txbMain
            If .Text <> Nothing Then .Text = .Text.Substring(0, .Text.Length - 1)
        End With
        btnActive()
    End Sub

    Private Sub btnAllDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllDel.Click
        With formMain.txbMain
            tempText = .Text
            .Text = Nothing
            lastText = Nothing
        End With
        btnActive()
    End Sub

    Private Sub btnUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUndo.Click
        formMain.txbMain.Text = tempText
        btnActive()
    End Sub

    ''' <summary>
    ''' Appends "sentence ,date" to the user's memo file, the list that formMemo shows.
    ''' </summary>
    Private Sub btnMemo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemo.Click
        Dim memoCsv As String = Path.Combine(apppath, "memo", Path.GetFileNameWithoutExtension(userIni) & ".csv")
        Call writeText(memoCsv, formMain.txbMain.Text & " ," & Now & vbNewLine, True)
    End Sub

    Private Sub btnOpenMemo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenMemo.Click
        showOver(formMemo)
        formMemo.TimerMemo.Enabled = False
    End Sub

    Private Sub btnFontSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFontSize.Click
        showOver(formTextSize_User)
    End Sub

    ''' <summary>
    ''' The menu's scan stops while another screen is open over it. That screen's FormClosing runs
    ''' timerOnOff, which restarts formMain's scan behind the menu, so it is stopped again here.
    ''' </summary>
    Private Sub showOver(ByVal screen As Form)
        timerMenu.Enabled = False
        screen.ShowDialog()
        formMain.timerMain.Enabled = False
        startScan()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
