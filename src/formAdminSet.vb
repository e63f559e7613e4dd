' Settings dialog that fills its controls from the user INI file on load, and on Apply or OK
' validates them, writes them back, and pushes the changes to formMain. loadData reads each key
' with a default, and the colour buttons and voice radio buttons change only controls and
' optionVoice until writeData runs. writeData validates first, then updates the shared values
' textSize, autoDel and autoReload. It then makes sure the INI file exists and is writable, writes
' every key, re-reads the file through modINI.readUserIni and refreshes formMain's menu. Every
' close, whether by OK or Cancel, runs timerOnOff.
Imports System.IO

Public Class formAdminSet
    ''' <summary>
    ''' Voice index 0 to 3, set only by the radio-button handler; its default 0 matches the woman01
    ''' case, so it holds the right value even when loading raises no CheckedChanged event.
    ''' </summary>
    Dim optionVoice As Integer
    ''' <summary>
    ''' Scratch value shared by the reads and writes below; it is overwritten each time and never
    ''' checked.
    ''' </summary>
    Dim ret As Integer

    'フォーム上の部品にロードしたデータを格納する
    Private Sub formAdminSet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadData()
    End Sub

    Public Sub loadData()

        ' One 256-character buffer is reused for every string read, and each
        ' GetPrivateProfileString call replaces its contents.
        Dim sString As New System.Text.StringBuilder
        sString.Capacity = 256

        numFontSize.Value = CInt(formMain.txbMain.Font.Size)
        txbMenu.Text = formMain.btnMenu.Text

        ' A missing key yields "False"; writeData stores Boolean.ToString output, so CBool reads
        ' back the same "True" or "False" text.
        ret = GetPrivateProfileString("Base", "autoMemo", "False", sString, sString.Capacity, userIni)
        If CBool(sString.ToString) = True Then
            checkTalkMemo.Checked = True
        Else
            checkTalkMemo.Checked = False
        End If

        ret = GetPrivateProfileString("Base", "autoDel", "False", sString, sString.Capacity, userIni)
        If CBool(sString.ToString) = True Then
            checkAutoDel.Checked = True
        Else
            checkAutoDel.Checked = False
        End If

        ret = GetPrivateProfileString("Base", "startupMaximum", "False", sString, sString.Capacity, userIni)
        If CBool(sString.ToString) = True Then
            checkMaximum.Checked = True
        Else
            checkMaximum.Checked = False
        End If

        ret = GetPrivateProfileString("Base", "autoReload", "False", sString, sString.Capacity, userIni)
        If CBool(sString.ToString) = True Then
            checkAutoReload.Checked = True
        Else
            checkAutoReload.Checked = False
        End If

        ' The interval is stored in milliseconds and shown in seconds: 5000 in the file shows as
        ' 5, and a missing key shows as 0.
        nudInterval.Value = GetPrivateProfileInt("Base", "timerInteval", 0, userIni) / 1000

        ' Colours are stored as the signed integers from Color.ToArgb, so Color.FromArgb restores
        ' exactly what writeData saved; the literals are only used when a key is missing.
        btnSample01.ForeColor = Color.FromArgb(GetPrivateProfileInt("Color", "1stFore", -16777216, userIni))
        btnSample02.ForeColor = Color.FromArgb(GetPrivateProfileInt("Color", "2ndFore", -16777216, userIni))
        btnSampleMenu.ForeColor = Color.FromArgb(GetPrivateProfileInt("Color", "menuFore", -16777216, userIni))

        btnSample01.BackColor = Color.FromArgb(GetPrivateProfileInt("Color", "1stBack", 1, userIni))
        btnSample02.BackColor = Color.FromArgb(GetPrivateProfileInt("Color", "2ndBack", -7478, userIni))
        btnSampleMenu.BackColor = Color.FromArgb(GetPrivateProfileInt("Color", "menuBack", -67148, userIni))

        '声色設定のINI読み込み
        ret = GetPrivateProfileInt("Softalk", "volume", 50, userIni)
        numVolume.Value = ret
        ret = GetPrivateProfileInt("Softalk", "speed", 100, userIni)
        numSpeed.Value = ret

        ' Indexes use the same order as the CheckedChanged handler, and any value outside 0 to 2
        ' selects man02.
        ret = GetPrivateProfileInt("Softalk", "voice", 0, userIni)
        If ret = 0 Then
            woman01.Checked = True
        ElseIf ret = 1 Then
            woman02.Checked = True
        ElseIf ret = 2 Then
            man01.Checked = True
        Else
            man02.Checked = True
        End If

    End Sub

    '文字サイズの調整サンプルを表示する
    Private Sub openform_TextSizeSample(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTextSizeSample.Click
        ' Modal, so this dialog waits until the sample form closes.
        formTextSize_Admin.ShowDialog()
    End Sub

    ''' <summary>
    ''' One handler serves all six colour buttons. The sender's Name picks which sample button to
    ''' recolour and whether its fore or back colour changes, and any other name exits without doing
    ''' anything.
    ''' </summary>
    Private Sub btnFColor01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFColorMenu.Click, btnFColor01.Click, btnBColorMenu.Click, btnBColor02.Click, btnBColor01.Click, btnFColor02.Click
        Dim nameString As String = CType(sender, Button).Name
        Dim selectSample As Button

        Dim fore_flag As Boolean


        Select Case nameString
            Case "btnFColor01"
                selectSample = btnSample01
                fore_flag = True
            Case "btnFColor02"
                selectSample = btnSample02
                fore_flag = True
            Case "btnFColorMenu"
                selectSample = btnSampleMenu
                fore_flag = True
            Case "btnBColor01"
                selectSample = btnSample01
                fore_flag = False
            Case "btnBColor02"
                selectSample = btnSample02
                fore_flag = False
            Case "btnBColorMenu"
                selectSample = btnSampleMenu
                fore_flag = False
            Case Else
                Exit Sub
        End Select

        With selectSample
            '前景の変更
            If fore_flag = True Then    'fore_flagがTrue：前景色を変更する
                ' The shared dialog on formMain opens with the current colour; on Cancel the
                ' sample is left unchanged. The new colour lives only on the sample button until
                ' writeData saves it.
                formMain.colorDialog.Color = .ForeColor
                If formMain.colorDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                    .ForeColor = formMain.colorDialog.Color
                End If

                '背景の変更
            Else                        'fore_flagがFalse：背景色を変更する
                formMain.colorDialog.Color = .BackColor
                If formMain.colorDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                    .BackColor = formMain.colorDialog.Color
                End If
            End If


        End With

    End Sub


    ''' <summary>
    ''' Shared by all four radio buttons and checked in fixed order; if none is checked, the index
    ''' falls through to 3.
    ''' </summary>
    Private Sub woman01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woman01.CheckedChanged, woman02.CheckedChanged, man01.CheckedChanged, man02.CheckedChanged
        If woman01.Checked Then
            optionVoice = 0
        ElseIf woman02.Checked Then
            optionVoice = 1
        ElseIf man01.Checked Then
            optionVoice = 2
        Else
            optionVoice = 3
        End If
    End Sub

    ''' <summary>
    ''' Saves and keeps the dialog open.
    ''' </summary>
    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        writeData(False)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Saves and then closes, but a validation failure exits writeData early, so the dialog
        ' stays open.
        writeData(True)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes without writing; anything already saved with Apply stays saved.
        Me.Close()
    End Sub

    'フォームを閉じる前に行う処理
    Private Sub thisFormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Runs on every close path, including the Me.Close at the end of writeData.
        timerOnOff()
    End Sub

    'データの書き込み
    Private Sub writeData(ByVal isClose As Boolean)
        'タブ：基本設定
        If numFontSize.Value = 0 Then
            ' A font size of 0 stops the save before anything is changed or written.
            MessageBox.Show("文字サイズが入力されていません", "文字サイズの未入力", MessageBoxButtons.OK, _
                                                                   MessageBoxIcon.Error)
            numFontSize.Focus()
            Exit Sub
        End If

        If txbMenu.Text = Nothing Then
            ' In VB an empty string compares equal to Nothing, so blank text is replaced with the
            ' default before it is written and shown on formMain.
            txbMenu.Text = "どうする？"
        End If

        ' An interval of 0 stops the save before any settings change.
        If nudInterval.Value = 0 Then
            'nudIntervalの数値が0の場合、警告メッセージを表示してフォーカスをnudIntervalに移し、処理を中断する
            MessageBox.Show("0は指定できません。0より大きく60以下の数字を入力してください。", "自動文字送りの数字が未入力", MessageBoxButtons.OK, _
                                                                                                                   MessageBoxIcon.Error)
            nudInterval.Focus()
            Exit Sub
        ElseIf nudInterval.Value = 0 Then
            MessageBox.Show("数値を入力してください", "自動文字送りの数値が不適切", MessageBoxButtons.OK, _
                                                                               MessageBoxIcon.Error)
            nudInterval.Focus()
            Exit Sub
        End If

        ' These shared values change before the INI write, so they stay in effect even if the
        ' write below fails.
        textSize = numFontSize.Value

        'フォントサイズを変更する

        Call AllsetFontSize()

        autoDel = checkAutoDel.Checked

        autoReload = checkAutoReload.Checked

        'INIの書き込み

        'iniファイルがなければ作成
        If File.Exists(userIni) Then
            ' Clears only the read-only flag and keeps the other attributes, so the profile API
            ' can write to an existing file.
            File.SetAttributes(userIni, File.GetAttributes(userIni) And Not FileAttributes.ReadOnly) '書き込み許可
        Else
            ' File.Create returns an open stream, which is closed at once so the profile API can
            ' open the file itself.
            File.Create(userIni).Close()
        End If

        Try

            'タブ：基本設定のデータ書き込み
            ret = WritePrivateProfileString("Base", "FontSize", numFontSize.Value.ToString, userIni)

            ret = WritePrivateProfileString("Base", "autoMemo", checkTalkMemo.Checked.ToString, userIni)
            ret = WritePrivateProfileString("Base", "autoDel", checkAutoDel.Checked.ToString, userIni)
            ret = WritePrivateProfileString("Base", "startupMaximum", checkMaximum.Checked.ToString, userIni)

            ' Seconds are converted back to milliseconds: 2.5 becomes 2500, the same unit loadData
            ' divides by 1000.
            ret = WritePrivateProfileString("Base", "timerInteval", CInt(nudInterval.Value * 1000).ToString, userIni)

            ' Any interval other than 60 forces the auto-reload box on before it is written: with
            ' 30 the file gets True, with 60 the user's choice is kept. The autoReload variable
            ' was already set from the box above.
            If nudInterval.Value <> 60 Then
                checkAutoReload.Checked = True
            End If
            ret = WritePrivateProfileString("Base", "autoReload", checkAutoReload.Checked.ToString, userIni)

            formMain.btnMenu.Text = txbMenu.Text
            ret = WritePrivateProfileString("Base", "MenuText", txbMenu.Text, userIni)

            ret = WritePrivateProfileString("Color", "1stFore", btnSample01.ForeColor.ToArgb.ToString, userIni)
            ret = WritePrivateProfileString("Color", "2ndFore", btnSample02.ForeColor.ToArgb.ToString, userIni)
            ret = WritePrivateProfileString("Color", "menuFore", btnSampleMenu.ForeColor.ToArgb.ToString, userIni)

            ret = WritePrivateProfileString("Color", "1stBack", btnSample01.BackColor.ToArgb.ToString, userIni)
            ret = WritePrivateProfileString("Color", "2ndBack", btnSample02.BackColor.ToArgb.ToString, userIni)
            ret = WritePrivateProfileString("Color", "menuBack", btnSampleMenu.BackColor.ToArgb.ToString, userIni)

            'タブ：声色のデータ書き込み
            ret = WritePrivateProfileString("Softalk", "volume", numVolume.Value.ToString, userIni)
            ' The index is written in loadData's 0 to 3 order, so it round-trips.
            ret = WritePrivateProfileString("Softalk", "voice", optionVoice, userIni)
            ret = WritePrivateProfileString("Softalk", "speed", numSpeed.Value.ToString, userIni)

            ' Re-reads the file just written so the module-level settings match it.
            modINI.readUserIni(userIni)

        Catch ex As Exception
            MessageBox.Show("保存時にエラーが発生しました。再度保存を実行してください", _
                            "ユーザデータ保存エラー", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
        End Try



        ' Runs even after the error message, whether or not the write succeeded.
        Call formMain.read1stMenu()
        ' Only OK closes the dialog; Apply leaves it open.
        If isClose = True Then
            Me.Close()
        End If
    End Sub


End Class
