' Drives a 20-button phrase board: a CSV of topics and phrases is read into the shared btnText
' grid, and the buttons show either the topic column or one topic's phrases. The state numMainmenu
' decides which: 0 means the topic screen, any other value is the chosen topic row. Picking a
' phrase appends it to txbMain, and clicking the box hands the text to the backSoftalk worker for
' speech, memo logging and optional clearing. On close, the file, splitter and font settings are
' written back to the ini files.
Imports System.IO

Public Class formMain
    '================================================================================
    Public Sub New()

        InitializeComponent()

        With Me
            .Height = 480
            .Width = 640
            'バージョンをフォームのタイトルバーに表示
            .Text = "でじもじ" & "  ver" & My.Application.Info.Version.ToString
        End With

    End Sub
    Private Sub formMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs before modINI.readIni so the data folders and both ini files exist, created empty
        ' if needed, by the time settings are read.
        Call checkExists()
        Call modINI.readIni()
        txbMain.Text = Nothing
        'フォーカスの設定
        Me.Activate()
        Me.BringToFront()
    End Sub

    Private Sub checkExists()

        If File.Exists(pathSoftalk) = False Then
            btnBack.Enabled = False
        Else
            ' Started with no argument, so DoWork receives Nothing and passes an empty /W: text to
            ' CallSoftalk.
            backSoftalk.RunWorkerAsync()
        End If
        'ディレクトリの存在をチェック
        If Not System.IO.Directory.Exists(dirData) Then System.IO.Directory.CreateDirectory(dirData)
        If Not System.IO.Directory.Exists(dirUser) Then System.IO.Directory.CreateDirectory(dirUser)
        If Not System.IO.Directory.Exists(IO.Path.Combine(apppath, "memo")) Then System.IO.Directory.CreateDirectory(IO.Path.Combine(apppath, "memo"))
        ' File.Create returns an open stream, which is closed at once so later ini writes can open
        ' the file.
        If Not System.IO.File.Exists(IO.Path.Combine(apppath, "digimoji.ini")) Then System.IO.File.Create(IO.Path.Combine(apppath, "digimoji.ini")).Close()
        If Not System.IO.File.Exists(IO.Path.Combine(dirUser, "default.ini")) Then System.IO.File.Create(IO.Path.Combine(dirUser, "default.ini")).Close()
        pushSound()

    End Sub

#Region "1.メインフォームの動き"

#Region "1-2.メニューボタンの処理"
    ' ==============================================================================    
    'btnMenu クリック時にメニュー画面を開く
    Private Sub btnMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenu.Click

        ' Speech is sent /stop before the modal menu opens; the timer disabled below is not
        ' re-enabled in this method.
        Call CallSoftalk("/stop", "")

        pushSound()

        'Timer displayのイベントを一時中止
        timerMain.Enabled = False

        '一番最初のメニュー選択に戻る処理
        Call read1stMenu()

        'メニュー画面を呼び出し
        formMenu.ShowDialog()
        formMenu.Focus()

    End Sub

#End Region

#Region "1-3.管理者メニューバーの処理"

    'ユーザファイルを開く
    Private Sub menuUserOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuUserOpen.Click
        Call dirOpenUserIni()
    End Sub

    'ユーザファイル保存処理
    Private Sub menuUserSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuUserSave.Click
        Call modINI.saveUserIni()
    End Sub

    'ボタンデータを開く
    Private Sub menuButtonOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuButtonOpen.Click
        Call Me.dirOpenCSV()
    End Sub

    'ボタンデータを編集
    Private Sub menuFileEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuFileEdit.Click
        formText.ShowDialog()
    End Sub

    '最前面に固定
    Private Sub menuformTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuformTop.Click
        Me.TopMost = Not Me.TopMost
        menuformTop.Checked = Me.TopMost
    End Sub

    Private Sub menuSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuSetting.Click
        formAdminSet.ShowDialog()
    End Sub

    Private Sub dirOpenUserIni()
        With Me.openDialog
            .Title = "ユーザーデータを開く"       'タイトル
            .InitialDirectory = dirUser           '初期表示するディレクトリ
            .FileName = ""                        'デフォルトのファイル名
            .Filter = "ユーザーファイル(*.ini)|*.ini"           'フィルタ

            'ダイアログを表示する()
            If .ShowDialog() = DialogResult.OK Then
                ' A newly loaded user file always puts the board back on the topic screen.
                readUserIni(.FileName)              'ファイルを読み込む
                read1stMenu()                   'メインボタンに割り当て
            Else
                Exit Sub
            End If

        End With
    End Sub

    Public Sub dirOpenCSV()
        Dim importPath As String
        With Me.openDialog
            .Title = "ボタンデータのインポート"       'タイトル
            .InitialDirectory = dirData           '初期表示するディレクトリ
            .FileName = ""                        'デフォルトのファイル名
            .Filter = "ボタンデータ(*.csv)|*.csv"           'フィルタ

            'ダイアログを表示する()
            If .ShowDialog() = DialogResult.OK Then

                'ファイル名を格納
                importPath = IO.Path.Combine(dirData, IO.Path.GetFileName(.FileName))

                ' Plain string comparison: only a file whose folder text equals dirData exactly is
                ' read in place; any other location goes through the copy branch.
                If IO.Path.GetDirectoryName(.FileName) = dirData Then
                    'ファイルを開く

                    Call readCSV(.FileName)

                Else

                    Try
                        If File.Exists(importPath) = True Then
                            ' Yes overwrites the copy. No makes File.Copy throw because the target
                            ' exists, and the error is shown; the existing file in dirData is then
                            ' still loaded at the end. Cancel leaves without loading anything.
                            Select Case MessageBox.Show("同名のファイルが存在します。上書きしますか？", "インポート前の確認", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                                Case Windows.Forms.DialogResult.Yes
                                    'すでに存在する場合は上書き許可
                                    File.Copy(.FileName, importPath, True)
                                Case Windows.Forms.DialogResult.No
                                    '許可しなかったらエラー
                                    File.Copy(.FileName, importPath, False)
                                Case Else
                                    '操作を中止する
                                    Exit Sub
                            End Select
                        Else
                            File.Copy(.FileName, importPath, True)
                        End If
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                    End Try

                    Call readCSV(importPath)
                End If
            Else
                Exit Sub
            End If

        End With
    End Sub


#End Region

#End Region

#Region "2.メインフォーム処理"

    ''' <summary>
    ''' Loads exactly 20 rows of 21 columns into btnText(1..20, 0..20). Column 0 of row r labels
    ''' button r on the topic screen. Columns 1..20 are the phrases for buttons 1..20 after topic r
    ''' is chosen. Extra lines and extra columns are dropped. Any exception is reported, and then
    ''' the buttons are not redrawn.
    ''' </summary>
    Public Sub readCSV(ByVal filename As String)
        Dim sdr As System.IO.StreamReader
        Dim line As String()
        Dim cntRows As Integer
        Dim cntCols As Integer
        Dim cnt As Integer

        '配列初期化
        For cntRows = 1 To NumButton
            For cnt = 0 To NumButton
                btnText(cntRows, cnt) = ""
            Next
        Next

        Try
            'CSVをいったん全部配列に読み込んでいます。二週目からの転送が速くなるかと思って
            sdr = New System.IO.StreamReader(filename, System.Text.Encoding.Default)
            cntRows = 1
            Do
                ' Once the file runs out, each remaining row is blanked.
                If sdr.EndOfStream = True Then
                    For cnt = 0 To NumButton
                        btnText(cntRows, cnt) = ""
                    Next
                Else
                    'ファイルの現在位置の行を読み込む
                    line = Split(sdr.ReadLine, ",")
                    For cntCols = 0 To NumButton
                        If cntCols > line.Length - 1 Then
                            btnText(cntRows, cntCols) = ""
                        Else
                            btnText(cntRows, cntCols) = line(cntCols)
                        End If
                    Next
                End If
                cntRows += 1
            Loop Until cntRows > NumButton

            sdr.Close()

            'csvに領域の全長を格納しておく場所
            If btnText(NumButton, NumButton) = Nothing Then btnText(NumButton, NumButton) = ""

            Call btnNaming(0)

            '一番最初のメニュー選択に戻る処理
            Call read1stMenu()

            ' Records the file name only, not its folder, in the ini.
            Call writeIni_CSVName(IO.Path.GetFileName(filename))

        Catch ex As Exception
            MessageBox.Show("ボタンデータを読み込めませんでした。", _
                            "ボタンデータ読み込みエラー", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
        End Try
    End Sub

#Region "2-1.１行目メニューボタンの処理"

    ' ==============================================================================    
    '0-1.第１メインメニューバーの処理

    'btnBack マウスダウン時にロックする処理
    Private Sub btnBack_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles btnBack.MouseDown
        ' A right click toggles btnBack between 戻る (return) and ロック中 (locked). Lock mode keeps the
        ' phrase screen open after each pick and ignores a repeated phrase in AddToTextbox.
        If e.Button = MouseButtons.Right Then
            With btnBack
                'もしテキストが「戻る」ならロックする
                If .Text = "戻る" Then
                    .Text = "ロック中"
                Else
                    .Text = "戻る"
                End If
            End With
        Else
            Exit Sub
        End If
    End Sub

    '================================================================================
    'メインメニューボタンのクリック
    Private Sub ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Button01.Click, Button02.Click, Button03.Click, Button04.Click, Button05.Click, Button06.Click, _
                Button07.Click, Button08.Click, Button09.Click, Button10.Click, Button11.Click, Button12.Click, _
                Button13.Click, Button14.Click, Button15.Click, Button16.Click, Button17.Click, Button18.Click, _
                Button19.Click, Button20.Click

        Dim numClicked As Integer

        pushSound()

        '押されたボタンの順番を取得
        numClicked = Mid(CType(sender, Button).Name, 7, 2)

        'クリックされたボタンが空白かをチェック
        If CType(sender, Button).Text = Nothing Then
            'なにもしない
        Else
            ' 開始時のメニュー選択か、あるいは
            If numMainmenu = 0 Then
                'グローバル変数にボタン番号を格納
                numMainmenu = numClicked
                'メニュー用配列をボタンのテキストに格納
                Call btnNaming(numClicked)
            Else
                'メニュー選択後の選択、つまり出力される文字列の選択なら
                ' 選んだトピック自体を表示
                Call AddToTextbox(btnText(numMainmenu, numClicked))
            End If
        End If
    End Sub

    '一番最初のメニュー作成
    Public Sub read1stMenu()

        ' Resetting numMainmenu to 0 is what makes btnNaming draw the topic column.
        numMainmenu = 0
        Call btnNaming(numMainmenu)

        formMenu.btnActive()

    End Sub

    '================================================================================
    'btnBack クリック時の動作
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click

        '音声ファイルを再生する
        pushSound()

        '戻る処理はStep1番目のときに無効
        With btnBack
            'もしテキストが「戻る」なら最初の選択に戻る
            If .Text = "戻る" Then Call read1stMenu()
        End With

    End Sub

    '================================================================================
    'ボタン番号に対応した名称をボタンに割り当てる
    Private Sub btnNaming(ByVal numPushButton As Integer)
        ' The display copy turns each "\e" marker into a line break without changing btnText
        ' itself.
        Dim btnTextTemp(NumButton, NumButton) As String
        Dim intStep As Integer
        Dim cntRows As Integer


        '戻る処理に使うグローバル変数btnText配列を一時的な配列btnTextTempに格納
        For intStep = 1 To NumButton
            For cntRows = 0 To NumButton
                'ボタン設定の一時保存がなぜか改行でうまくいかないため
                '改行を「\e」に変換して一時データに保存
                If btnText(intStep, cntRows) = "" Then
                    btnTextTemp(intStep, cntRows) = ""
                Else
                    btnTextTemp(intStep, cntRows) = btnText(intStep, cntRows).Replace("\e", vbNewLine)
                End If
            Next
        Next

        ' The layout is chosen by numMainmenu, not by the parameter; numPushButton only selects
        ' the phrase row once a topic is set.
        If numMainmenu = 0 Then
            'ボタンに名前を付ける
            Try
                For intStep = 1 To NumButton
                    'tableMainコントロールの中にButtonXXコントロールが
                    '全てかったらsetTextを実行する
                    tableMain.Controls("Button" & intStep.ToString("00")).Text = btnTextTemp(intStep, 0)
                Next

                'btnBackに関する処理
                With btnBack
                    ' No topic is chosen on the topic screen, so btnBack is disabled and greyed
                    ' out there.
                    .Enabled = False
                    .BackColor = Color.LightGray
                    .ForeColor = Color.Gray
                End With

            Catch ex As Exception

            End Try
        Else
            'ボタンに名前を付ける
            Try
                For intStep = 1 To NumButton
                    'tableMainコントロールの中にButtonXXコントロールが
                    '全てかったらsetTextを実行する
                    tableMain.Controls("Button" & intStep.ToString("00")).Text = btnTextTemp(numPushButton, intStep)
                Next

                'btnBackに関する処理
                With btnBack
                    .Enabled = True
                    .BackColor = Color.LightPink
                    .ForeColor = Color.Black
                End With

            Catch ex As Exception

            End Try
        End If
        'MainボタンがPushされたことを知らせる
        Call setMainButtonColor()
        'ボタンの表示
        Call nowFocusBtn_Format()

    End Sub

#End Region

#End Region

#Region "3-1.テキストボックスへの文字列追加"
    '===============================================
    '文字列の追加
    Private Sub AddToTextbox(ByVal textAdd As String)
        ' In lock mode a phrase equal to the last one added is ignored, which stops double entries
        ' from repeated taps.
        If Not btnBack.Text = "戻る" Then
            If textAdd = lastText Then
                Exit Sub
            End If
        End If

        Try
            lastText = textAdd
            ' lastText keeps the raw phrase, but the text box gets it with the "\e" markers
            ' removed, so no line breaks reach the spoken text.
            textAdd = textAdd.Replace("\e", "")
            txbMain.Text = txbMain.Text & textAdd

            ' Lock mode stays on the current phrase screen; otherwise the board returns to the
            ' topics only when autoReload is set.
            If Not btnBack.Text = "戻る" Then
                Exit Sub
            Else
                If autoReload = False Then Exit Sub
            End If

            'もしBTBACKのテキストが「戻る」だったら
            Call read1stMenu()
            'ボタンの表示
            Call nowFocusBtn_Format()
        Catch ex As Exception

        End Try

    End Sub
    Private Sub txbMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbMain.Click
        If txbMain.Text = Nothing Then
            Exit Sub
        End If
        ' Disabling the box until RunWorkerCompleted blocks a second RunWorkerAsync while the
        ' worker is busy, which would throw InvalidOperationException.
        txbMain.Enabled = False
        backSoftalk.RunWorkerAsync(txbMain.Text)
    End Sub

    Private Sub backSoftalk_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles backSoftalk.DoWork
        Try
            ' DoWork runs on a worker thread; Audio.Play plays the wav in the background and does
            ' not wait for it to finish.
            My.Computer.Audio.Play(IO.Path.Combine(apppath, "push.wav"))
            ' Example: volume 50, speed 100, voice 0 and text "abc" give "/V:50/S:100/T:0/W:abc".
            Call CallSoftalk(IO.Path.Combine(apppath, "temp.txt"), "/V:" & volume & "/S:" & speed & "/T:" & voice & "/W:" & e.Argument)

            'メモ書き機能
            If autoMemo = True Then Call writeText(IO.Path.Combine(apppath, "memo.txt"), Now & "―" & e.Argument & vbNewLine, True)

            '自動クリア処理
            If autoDel = True Then
                ' The box belongs to the UI thread, so it is cleared there.
                Me.Invoke(Sub()
                              With txbMain
                                  ' tempText keeps the cleared text, and lastText is reset so the
                                  ' same phrase is accepted again in lock mode.
                                  tempText = .Text
                                  '選択を解除する
                                  .Text = Nothing
                                  lastText = Nothing
                              End With
                          End Sub)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub backSoftalk_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles backSoftalk.RunWorkerCompleted
        ' RunWorkerCompleted is raised on the UI thread, so the box can be re-enabled directly.
        txbMain.Enabled = True
        'フォーカスの設定
        Me.Activate()
        Me.BringToFront()
    End Sub

#End Region

#Region "5.ノーティファイアイコンの処理"

    'アイコンを右クリック時にタイマーを起動
    Private Sub iconTask_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles iconTask.MouseUp

        ' A right click opens the tray menu, so the display timer is stopped while it is open;
        ' menuAdmin_LostFocus restarts it.
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            'displayの外観タイマーをいったんオフに
            timerMain.Enabled = False
        Else
            Call timerOnOff()
        End If

    End Sub

    '管理者メニューバタンのフォーカスが外れたらタイマーを再起動
    Private Sub menuAdmin_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles menuAdmin.LostFocus
        Call timerOnOff()
    End Sub

#End Region

#Region "6.タイマーの動作"
    Private Sub timerMain_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerMain.Tick

        'フォーカス移動
        Call moveFocus("formMain")

        '現在位置の変更
        If nowFocusBtn > 21 Then
            nowFocusBtn = 0
        Else
            nowFocusBtn = nowFocusBtn + 1
        End If

    End Sub

    Private Sub nowFocusBtn_Format()
        nowFocusBtn = 0
    End Sub

#End Region

#Region "終了処理"

    Private Sub formMain_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '終了時にいろいろ保存する

        'トレイのアイコンを削除
        iconTask.Visible = False

        'iniファイルに必要な情報を書き込み
        Try
            'ReadOnlyを解除
            File.SetAttributes(IO.Path.Combine(apppath, "digimoji.ini"), File.GetAttributes(IO.Path.Combine(apppath, "digimoji.ini")) And Not IO.FileAttributes.ReadOnly)
            File.SetAttributes(userIni, File.GetAttributes(userIni) And Not IO.FileAttributes.ReadOnly)

            Dim RetVal As Integer

            RetVal = WritePrivateProfileString("Base", "lastFile", userIni, IO.Path.Combine(apppath, "digimoji.ini"))
            ' Stored as a percentage of the form height: a splitter at 240 on a 480-high form
            ' gives 240*100/480 = 50.
            RetVal = WritePrivateProfileString("Base", "SplittreDistance", ((containerMain.SplitterDistance * 100) / Me.Height), userIni)
            RetVal = WritePrivateProfileString("Base", "FontSize", textSize, userIni)

        Catch ex As Exception

        End Try

        ' Speech is sent /close after the settings are saved, even if saving failed.
        CallSoftalk("/close", "")

    End Sub

    Private Sub menuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuExit.Click
        ' Application.Exit raises FormClosing on open forms, so the saving above still runs.
        Application.Exit()
    End Sub

#End Region

End Class
